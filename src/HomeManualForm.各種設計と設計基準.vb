' Partial class that fills in-form help pages about gear undercut, rack generation, minimum tooth
' count and design references. Each button handler follows the same sequence: it resets a help
' TextBox, rebuilds its text one line at a time, then loads a matching picture from the
' application folder and passes it to SetPageImage for a PictureBox. The first region's handlers
' all share TextBox5 and PictureBox6, and the second region's handlers all share TextBox77 and
' PictureBox1. Each click therefore replaces whatever page a sibling button showed last. No
' handler reads or changes any other state.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

#Region "取説－概要－"
    ''' <summary>
    ''' Shows the page on how undercut arises, written to TextBox5 with its figure in PictureBox6.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click

        ' Plain assignment rather than &= discards the previous page. Because every later line is
        ' prefixed with vbCrLf, the finished text starts with two line breaks.
        Instance.TextBox5.Text = vbCrLf

        ' Dashed rules frame the page title. The same three-line header is repeated in the other
        ' TextBox5 handlers so that their pages look alike.
        Instance.TextBox5.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text &= vbCrLf & "　　　　◆　切り下げ発生原理　"
        Instance.TextBox5.Text &= vbCrLf & " -----------------------------------------"

        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　－切り下げ発生原理－　　"
        Instance.TextBox5.Text &= vbCrLf

        Instance.TextBox5.Text &= vbCrLf & "　　　【□】右図は切り下げの発生原理を説明する説明図です．"
        ' Lines made only of full-width spaces act as blank spacer lines between the bracketed
        ' bullet paragraphs.
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】図は切り下げ指標が零より大きい場合，従って，歯底円半径が切り"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　下げ歯底円半径より小さい場合です．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】また，接触点が基礎円と接触点軌跡線（歯車と創成ラックの接触点"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　軌跡線）の交点Ｑ0より上側にある場合です．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】また，インボリュート歯形とラックがかみあいながら回転と並進運"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　動をしているときの軌跡を示しています．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】接触点では，仮想インボリュート歯形（破線）とラックが理論的に接"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　触し，ラックの歯先部はインボリュート歯形（実線）に食い込んでいま"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　す．これが切り下げの原因です．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ラックの軌跡を歯車の静止座標で表したのが，切り下げ領域に示し"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　た歯形群です．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ラックの先端の軌跡が切り下げの形状となります．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        ' The text defines the undercut measure as rfL minus rf. For example, rfL = 20.0 and rf =
        ' 19.5 give +0.5, which the next bullet treats as undercut present. A zero or negative
        ' result means no undercut.
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】切り下げ歯底円半径ｒfLから歯底円半径ｒfを引いた値は，切り下げ"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　の大きさを表す代表値です．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】すなわち，この代表値が正の時に切り下げが発生し，代表値が大"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　きいほど切り下げが大きくなります．"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        ' Each handler builds the image path the same way. The relative part begins with a
        ' backslash, so the joined path is well formed only when GetExeAppPath returns a folder
        ' without a trailing separator.
        Dim path As String
        path = GetExeAppPath() + "\System\画像\切り下げ\切り下げ発生原理.png"
        ' Image.FromFile throws if the file is missing or is not a valid image. The exception
        ' leaves the handler after TextBox5 has already been replaced, so the new text would
        ' appear next to the old picture.
        Dim fileread As System.Drawing.Image = Image.FromFile(path)
        ' Display of the loaded image is handed to SetPageImage. This handler keeps no reference
        ' to fileread after the call.
        SetPageImage(Instance.PictureBox6, fileread)

    End Sub
    ''' <summary>
    ''' Shows the rack-envelope page on the same TextBox5 and PictureBox6 pair. The Handles clause
    ''' binds the event, so the _1 suffix on the method name has no effect on wiring.
    ''' </summary>
    Private Sub Button43_Click_1(sender As Object, e As EventArgs) Handles Button43.Click

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text &= vbCrLf & "　　　　◆　ラック歯形包絡軌跡　"
        Instance.TextBox5.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　－ラック歯形包絡－　　"
        Instance.TextBox5.Text &= vbCrLf

        Instance.TextBox5.Text &= vbCrLf & "　　　【□】歯車の歯形はラックにより創成されます．"
        ' A bare vbCrLf appends an empty line, which separates the bullets on this page instead of
        ' the full-width spacer lines.
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】右図はラック歯形の移動を歯車１の固定座標系でとらえたものです．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ここで，ラックは歯形を包絡し，包絡線が歯形を形成します．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】これがラックによる創成です．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】ラックによる歯形創成時，２つの包絡線と１つの軌跡線が形成され，歯形"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　はその合成曲線となります．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】従って，歯形（ラック包絡線）は右図に示す３つの部分から成ります．"
        Instance.TextBox5.Text &= vbCrLf
        ' The second heading moves from rack generation to undercut. It ties the envelope figure
        ' to the minimum tooth count mentioned next.
        Instance.TextBox5.Text &= vbCrLf & "　－切りさげ－　　"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】切りさげが発生しない最小の歯数が最小歯数です．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】切りかけはかみあいの原理図や歯形図により把握できます．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】他方，創成ラックの包絡軌跡および包絡線により把握できます．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】右図は切り下げを示す創成ラックの包絡軌跡および包絡線です．"
        Instance.TextBox5.Text &= vbCrLf

        Dim path As String
        ' This figure comes from the 各種設計 folder, while the undercut-principle figure comes from
        ' 切り下げ. Both folders sit under the same \System\画像 root.
        path = GetExeAppPath() + "\System\画像\各種設計\ラック歯形包絡軌跡.png"
        Dim fileread As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, fileread)

    End Sub
    ''' <summary>
    ''' Shows the minimum-tooth-count condition page, again replacing whatever TextBox5 and
    ''' PictureBox6 held before.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click

        Instance.TextBox5.Text = vbCrLf

        Instance.TextBox5.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text &= vbCrLf & "　　　　◆　最小歯数条件　"
        Instance.TextBox5.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox5.Text &= vbCrLf & "　－最小歯数条件－　　"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】最小歯数条件は，加工工具の歯先の軌跡が接触点軌跡線と基礎円の"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　交点をとおることです．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】右図はピニオンカッターで歯車を創成する場合，そして最小歯数条件を満"
        Instance.TextBox5.Text &= vbCrLf & "　　　　　　たす場合を示します．"
        Instance.TextBox5.Text &= vbCrLf
        ' The page only says that the minimum-tooth formula depends on the cutting tool and on
        ' helix angle, pressure angle and profile shift. No formula is computed or displayed here.
        Instance.TextBox5.Text &= vbCrLf & "　－最小歯数の式－　　"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】最小歯数条件より最小歯数を誘導することができます．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】最小歯数の式は，加工工具の種類によって異なります．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【□】また，ねじれ角，圧力角，転位係数等を変数とします．"
        Instance.TextBox5.Text &= vbCrLf

        Dim path As String
        ' Like the other handlers, this relies on the PNG existing under the executable's folder
        ' at exactly this name. Renaming the image file requires changing this string.
        path = GetExeAppPath() + "\System\画像\各種設計\最小歯数条件.png"
        Dim fileread As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox6, fileread)
    End Sub
#End Region

#Region "取説－設計"
    ''' <summary>
    ''' Design-reference overview page. This region writes to TextBox77 and PictureBox1 rather than
    ''' the TextBox5 and PictureBox6 pair used above.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click

        ' Same reset-then-append pattern, so TextBox77 also begins with two line breaks.
        Instance.TextBox77.Text = vbCrLf

        ' The trailing full-width spaces pad the heading line. Trimming them changes only the
        ' layout, not the wording.
        Instance.TextBox77.Text &= vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf

        Instance.TextBox77.Text &= vbCrLf & "　　　【□】基本の設計基準としては，設計基準面と設計基準点があります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面は設計基準点を中心に，設計基準点での歯面法線が設計基準"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　面上にあるように構成され，かみあいもこの点を中心に広がります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準としては，他にピッチ平面，ピッチ円筒等があります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面構成，諸元設計，かみ合い原理等の説明は，これらの設計基準"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　を介してなされます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【★】従って，設計基準は歯車を理解し設計する上で重要であるといえます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】以下の表示タイプが選択可能です．"
        Instance.TextBox77.Text &= vbCrLf
        ' The display-type section lists standard/machining data as one type and in-use data as
        ' another. The text says the actual choice is made elsewhere, and this handler reads no
        ' selection.
        Instance.TextBox77.Text &= vbCrLf & "　　【標準諸元】＝【加工諸元】"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】標準諸元は転位零，誤差無の場合の設計諸元です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　【使用諸元】"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox77.Text &= vbCrLf

        Dim path As String
        path = GetExeAppPath() + "\System\画像\設計基準\設計基準　概要Ｗ.png"
        Dim fileread As System.Drawing.Image = Image.FromFile(path)
        ' Unlike the TextBox5 pages, the design-reference pages all draw into PictureBox1.
        SetPageImage(Instance.PictureBox1, fileread)

    End Sub
    ''' <summary>
    ''' Lists the items the user can pick for display. The □ marks are plain text characters, not
    ''' checkboxes on this form.
    ''' </summary>
    Private Sub ButtonA2_Click(sender As Object, e As EventArgs) Handles ButtonA2.Click

        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text &= vbCrLf & "　－設計基準面等－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】以下の項目から表示したい項目を選択します．複数選択が可能です．"
        ' This note limits the tooth-surface-normal option to the non-gear-data case; it is text
        ' only and enforces nothing.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　※歯車諸元の場合の歯面法線は適用されません．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□設計基準面"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□歯車中心線"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□ピッチ線"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□歯面法線"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Instance.TextBox77.Text &= vbCrLf & "　－ピッチ円筒等－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】以下の項目から表示したい項目を選択します．複数選択が可能です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□ピッチ平面"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□ピッチ円"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□ピッチ円筒１"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　□同母線"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□ピッチ円筒２"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　□同母線"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　□歯筋方向線"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Instance.TextBox77.Text &= vbCrLf & "　－表示タイプ－"
        Instance.TextBox77.Text &= vbCrLf
        ' The text points to the home screen for choosing the display type. No control on this
        ' page is touched besides TextBox77 and PictureBox1.
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】表示タイプはホーム画面で選択します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Dim path As String
        path = GetExeAppPath() + "\System\画像\設計基準\設計基準選択.png"
        Dim fileread As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox1, fileread)

    End Sub
    ''' <summary>
    ''' Analysis page describing the design reference plane and design reference point shown in the
    ''' figure.
    ''' </summary>
    Private Sub ButtonA4_Click(sender As Object, e As EventArgs) Handles ButtonA4.Click

        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ここでは設計の際に基準となる設計基準を視覚的に示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準としては，｢設計基準面，設計基準点｣や｢ピッチ平面，ピッ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　チ円筒等｣があります．"
        Instance.TextBox77.Text &= vbCrLf

        ' The second heading repeats the padded-heading style used at the start of this handler.
        Instance.TextBox77.Text &= vbCrLf & "　－主要設計基準－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】主要な設計基準としては，設計基準面と設計基準点があります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準面と設計基準点は諸元を決定する上で重要な要素です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，設計基準面，設計基準点を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準面は歯車中心線を含む任意の平面です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面は設計基準点を中心に，設計基準点での歯面法線が設計基準"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　面上にあるように構成され，かみあいもこの点を中心に広がります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準面上には基準ラック歯形が設定され，ピッチ，モジュール，"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　圧力角，歯形寸法，会線等が設計基準面上で論じられます．"
        Instance.TextBox77.Text &= vbCrLf
        ' The pitch line is described as passing through point P, perpendicular to the gear axis
        ' and lying in the design reference plane. This matches the figure loaded below.
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図のピッチ線は，設計基準点Ｐを通り歯車中心線に垂直な，設"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　計基準面上の直線です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面法線は，会線（接触点軌跡線）に一致します．"
        Instance.TextBox77.Text &= vbCrLf

        Dim path As String
        ' This figure shares the 設計基準 folder with the other two design-reference pages, so all
        ' three depend on the same folder being present.
        path = GetExeAppPath() + "\System\画像\設計基準\設計基準.png"
        Dim fileread As System.Drawing.Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox1, fileread)

    End Sub
#End Region

End Class
