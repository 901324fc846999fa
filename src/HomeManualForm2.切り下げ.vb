' Help pages on gear undercut for HomeManualForm2: each ButtonD6 to ButtonD13 click handler fills
' a text pane with one topic's explanation and shows the matching diagram beside it. Every handler
' follows the same three steps on the controls reached through Instance. First it replaces
' TextBox3's text, then appends the page line by line. Last it loads a PNG named after the topic
' from the System\画像\切り下げ folder under GetExeAppPath() and passes it to SetPageImage for
' PictureBox4. TextBox3 and PictureBox4 are shared by all the handlers, so each click overwrites
' whatever the previous page showed. The handlers keep no other state, so they can run in any
' order.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the shape-diagram page. The text says the figure shows tooth-flank groups over a range
    ''' of profile shift (-0.5 to 0.5 in the analysis figures) and that the shift display follows
    ''' the machining-data display type.
    ''' </summary>
    Private Sub ButtonD6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD6.Click
        Dim filePath As String
        Dim cImage_利用 As System.Drawing.Image

        ' Plain assignment rather than &= discards the previous page's text, so pages never pile
        ' up. The text starts with an empty line because every later line is prefixed with vbCrLf.
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－形状図－　　"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図は切り下げの形状図です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】基本諸元の歯数で転位を変化させた時の歯面群を表示します．"
        ' Lines holding only full-width spaces act as blank spacer lines between the bracketed
        ' items, while keeping the leading CRLF pattern uniform.
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】解析図～解析図２に転位零の場合の基本形状を表示します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　"
        ' This item and the next are one sentence split across two appended lines. The
        ' continuation is indented with full-width spaces to line up under the text after the
        ' bracket mark.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】解析図Ｃ～解析図Ｃ２に転位-0.5～0.5の場合の形状を表示し"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】これらの形状図により，切り下げ形状，切り下げと転位係数の"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　関係等々が視覚的に把握できます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】また，強度，尖り等の判断材料を与えます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－転位表示タイプ－　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】転位表示タイプは加工諸元系表示に従います．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        ' The image path is built by plain concatenation onto GetExeAppPath(). The PNG file name
        ' must exactly match a file deployed in System\画像\切り下げ, and it repeats the topic title
        ' used in the text.
        filePath = GetExeAppPath() & "\System\画像\切り下げ\" & "形状図.png"
        ' Image.FromFile throws if the file is missing or is not a valid image. At that point
        ' TextBox3 already shows the new page, so the text and the picture box would then
        ' disagree.
        cImage_利用 = Image.FromFile(filePath)
        ' Every handler ends with this same call on the same PictureBox4, so only the most
        ' recently clicked topic's diagram is shown.
        SetPageImage(Instance.PictureBox4, cImage_利用)

    End Sub

    ''' <summary>
    ''' Shows the page on how undercut arises. It is the longest page and follows the same reset,
    ''' append and load-image sequence as ButtonD6.
    ''' </summary>
    Private Sub ButtonD7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD7.Click
        Dim filePath As String
        Dim cImage_利用 As System.Drawing.Image

        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－切り下げ発生原理－　　"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図は切り下げの発生原理を説明する説明図です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' The text ties the figure to the case where the undercut index is above zero, meaning the
        ' root circle radius is smaller than the undercut root circle radius.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図は切り下げ指標が零より大きい場合，従って，歯底円半径が切り"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　下げ歯底円半径より小さい場合です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】また，接触点が基礎円と接触点軌跡線（歯車と創成ラックの接触点"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　軌跡線）の交点Ｑ0より上側にある場合です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】また，インボリュート歯形とラックがかみあいながら回転と並進運"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　動をしているときの軌跡を示しています．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】接触点では，仮想インボリュート歯形（破線）とラックが理論的に接"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　触し，ラックの歯先部はインボリュート歯形（実線）に食い込んでいま"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　す．これが切り下げの原因です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ラックの軌跡を歯車の静止座標で表したのが，切り下げ領域に示し"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　た歯形群です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ラックの先端の軌跡が切り下げの形状となります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        ' The text defines rfL minus rf as the representative undercut size. For example, with rfL
        ' 10.2 and rf 10.0 the value is 0.2: positive means undercut occurs, and a larger value
        ' means larger undercut.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】切り下げ歯底円半径ｒfLから歯底円半径ｒfを引いた値は，切り下げ"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　の大きさを表す代表値です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】すなわち，この代表値が正の時に切り下げが発生し，代表値が大"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　きいほど切り下げが大きくなります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        filePath = GetExeAppPath() & "\System\画像\切り下げ\" & "切り下げ発生原理.png"
        cImage_利用 = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox4, cImage_利用)
    End Sub

    '転位と切り下げ
    Private Sub ButtonD8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD8.Click
        ' Shows the page on profile shift and undercut. It explains that positive shift enlarges
        ' the root circle radius and lowers the undercut index.
        Dim filePath As String
        Dim cImage_利用 As System.Drawing.Image

        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－転位と切り下げ－　　"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図に示すように，切り下げを防止するには転位が有効です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】正転位させることにより歯底円半径が大きくなり，切り下げ指標が"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　小さくなりますので切り下げを小さくすることができます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        filePath = GetExeAppPath() & "\System\画像\切り下げ\" & "転位と切り下げ.png"
        cImage_利用 = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox4, cImage_利用)

    End Sub
    '歯数と切り下げ
    Private Sub ButtonD9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD9.Click
        ' Shows the page on tooth count and undercut. Undercut appears below the minimum tooth
        ' count, and more teeth reduce it through a smaller module and a larger root radius.
        Dim filePath As String
        Dim cImage_利用 As System.Drawing.Image

        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－歯数と切り下げ－　　"
        Instance.TextBox3.Text &= vbCrLf
        ' The continuation lines on this page are indented one full-width space deeper than on the
        ' other pages, so the wrapped text sits slightly differently in the pane.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】切り下げは，歯数が切り下げが発生する最小歯数より小さいと発"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　生します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】従って，歯数を最小歯数以上とすれば切り下げを防止できます．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】また，歯数を多くすると切り下げを小さくできると言えます．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】これは，右図に示すように，歯数が多くなるとモジュールが小さくな"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　り，歯底円半径が大きくなる為です．"
        Instance.TextBox3.Text &= vbCrLf

        filePath = GetExeAppPath() & "\System\画像\切り下げ\" & "歯数と切り下げ.png"
        cImage_利用 = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox4, cImage_利用)

    End Sub
    '圧力角と切り下げ
    Private Sub ButtonD10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD10.Click
        ' Shows the page on pressure angle and undercut. A larger pressure angle reduces undercut
        ' by shrinking the undercut root circle radius.
        Dim filePath As String
        Dim cImage_利用 As System.Drawing.Image

        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－圧力角と切り下げ－　　"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】最小歯数は圧力角も影響します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図に示すように，圧力角を大きくすることにより切り下げを小さ"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　くすることができます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】これは，圧力角を大きくすることにより，切り下げ歯底円半径が小"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　さくなる為です．"
        Instance.TextBox3.Text &= vbCrLf

        filePath = GetExeAppPath() & "\System\画像\切り下げ\" & "圧力角と切り下げ.png"
        cImage_利用 = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox4, cImage_利用)
    End Sub
    'ねじれ角と切り下げ
    Private Sub ButtonD11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD11.Click
        ' Shows the page on helix angle and undercut. The reasoning chains a larger helix angle to
        ' a larger transverse pressure angle, and from there to less undercut.
        Dim filePath As String
        Dim cImage_利用 As System.Drawing.Image

        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－ねじれ角と切り下げ－　　"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】最小歯数はねじれ角も影響します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図に示すように，ねじれ角を大きくとれば，正面圧力角が大きくなり"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】従って，ねじれ角を大きくとれば，切り下げを小さくできます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        filePath = GetExeAppPath() & "\System\画像\切り下げ\" & "ねじれ角と切り下げ.png"
        cImage_利用 = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox4, cImage_利用)
    End Sub
    '条数と切り下げ
    Private Sub ButtonD12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD12.Click
        ' Shows the page on thread count and undercut for a worm pair. More worm threads raise the
        ' helix angle and the transverse pressure angle, which reduces undercut on the wheel.
        Dim filePath As String
        Dim cImage_利用 As System.Drawing.Image

        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－条数と切り下げ－　　"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】最小歯数は条数も影響します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図に示すように，条数を大きくとれば，ねじれ角従って正面圧力角が"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　大きくなります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】従って，ウォームの条数を大きくとれば，ホイールの切り下げを小さくで"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　きます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        filePath = GetExeAppPath() & "\System\画像\切り下げ\" & "条数と切り下げ.png"
        cImage_利用 = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox4, cImage_利用)
    End Sub

    ''' <summary>
    ''' Shows a worked undercut example. The page has two headed sections, one explaining the
    ''' composite rack-and-gear figure and one stating the flank-reference rule for undercut.
    ''' </summary>
    Private Sub ButtonD13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonD13.Click
        Dim filePath As String
        Dim cImage_利用 As System.Drawing.Image

        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－図の説明－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図はラックの外形と歯車１の歯面基準の合成図（解析図，平面"
        Instance.TextBox3.Text &= vbCrLf & "　　　 　　　　図）を示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' The upper half of the figure is the standard-data case and the lower half the data
        ' actually used. The conclusion at the end of the page relies on comparing these two
        ' halves.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図上は標準諸元の場合，図下は使用諸元の場合です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　 　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－歯面基準と切り下げ－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】基準ラックの外側は歯底円に接します．"
        Instance.TextBox3.Text &= vbCrLf
        ' The rule stated here is that no undercut occurs when the base cylinder's intersection
        ' with the base plane lies outside the reference rack, that is, inside the root circle.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】平面図で，基礎円筒と基礎平面の交点が基準ラックの外側（歯底円"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　の内側）にあれば切り下げが発生しません．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図より，標準諸元の場合は切り下げが発生し，転位諸元の場合は切り"
        Instance.TextBox3.Text &= vbCrLf & "　　　 　　　　下げが発生しないことがわかります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　 　　　"

        ' The file name differs from the page heading, unlike the other handlers. The image must
        ' be deployed under this exact name for the page to load.
        filePath = GetExeAppPath() & "\System\画像\切り下げ\" & "切り下げ例.png"
        cImage_利用 = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox4, cImage_利用)
    End Sub
End Class
