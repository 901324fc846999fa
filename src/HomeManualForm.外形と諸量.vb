' Answers clicks on help-page buttons by filling a manual text box with fixed Japanese explanation
' text and showing a matching diagram beside it. Three handlers write to TextBox6 and PictureBox8
' through Instance for the outline topics, and three write to TextBox7 and PictureBox7 for the
' design quantities topics. Every handler follows the same order: replace the text, append it line
' by line, then load a PNG from a folder under GetExeAppPath() and pass it to SetPageImage.
' Handlers that share a box overwrite each other, so the last button clicked decides what that
' page shows.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Explains meshing face width, pitch face width, and how face width relates to the outline of
    ''' worm and wheel, with a picture of example outlines for each width.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        '説明文
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－かみあい歯幅－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯車の基本諸元が決まると会線（接触点軌跡線）が定まります．"
        ' A line holding only full-width spaces shows as a blank spacer line, the same as the bare
        ' vbCrLf appends elsewhere, so the two forms are interchangeable for display.
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】また，かみあい長さ（会線の内，実際にかみあいに関与する部"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　分の長さ）とかみ合い率も定まります．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】かみあい歯幅はこのかみあい長さおよびかみあい率を確保する"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　ために必要な歯幅です．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        Instance.TextBox6.Text &= vbCrLf & "　－ピッチ歯幅－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ピッチ歯幅はかみ合い率１を確保するたに必要な歯幅で，一対"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　の歯車としてかみ合うために必要な最低歯幅です．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        Instance.TextBox6.Text &= vbCrLf & "　－歯幅と外形－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】右図に，各歯幅の場合の外形例を示します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        ' This advice says the worm face width should exceed the meshing face width and the
        ' wheel's should be larger still. It is display text only, and nothing in this handler
        ' checks it.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ウォームの歯幅はかみあい歯幅，ピッチ歯幅等を参考にかみあ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　い歯幅より大きめに設定することが望ましいと言えます．ホイー"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　ルの歯幅はかみあい歯幅が小さいのでさらに大きくとることが必"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　要となります．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"

        ' Images sit under System\画像 below the executable's path, with one subfolder per manual
        ' page. Folder and file names must match the files on disk character for character.
        Dim Filepath As String = GetExeAppPath() + "\System\画像\外形\歯幅と外形.png"
        ' Image.FromFile throws FileNotFoundException for a missing file and OutOfMemoryException
        ' for a file that is not a valid image. Because the text was already replaced above, such
        ' a failure leaves the new text beside the previous picture. The file stays locked while
        ' the returned Image is alive.
        Dim Drawwing As Image = Image.FromFile(Filepath)
        ' This handler supplies only the target box and the loaded image; what is shown and how
        ' depends on SetPageImage.
        SetPageImage(Instance.PictureBox8, Drawwing)
    End Sub

    ''' <summary>
    ''' Covers outlines for profile-shifted teeth: the shift display type follows the in-use
    ''' specification setting, and flank or helix-hand differences do not change the outline. The
    ''' picture compares standard and shifted sizes.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        '説明文
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】転位表示タイプは使用諸元系表示に従います．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】外形は歯面やねじれ方向の左右差で変わりません．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の外形の例です．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】標準歯形の場合と転位歯形の場合では大きさが異なります．"
        Instance.TextBox6.Text &= vbCrLf & "　　　"
        ' The text ends with a line of full-width spaces, which adds no visible content.
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        Dim Filepath As String = GetExeAppPath() + "\System\画像\外形\転位歯形.png"
        Dim Drawwing As Image = Image.FromFile(Filepath)
        SetPageImage(Instance.PictureBox8, Drawwing)
    End Sub

    ''' <summary>
    ''' Shows an example where tooth-surface analysis is overlaid on outline analysis for a standard
    ''' gear, so the user can relate outline to tooth surface.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        '説明文
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－外形と歯面－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】右図は，外形解析の後に歯面解析を重ね合わせた場合の例です．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】右図より，外形と歯面の関係が把握できます．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　"

        ' The image comes from the same 外形 folder as the two handlers above, through the same
        ' load-then-show steps.
        Dim Filepath As String = GetExeAppPath() + "\System\画像\外形\同時解析.png"
        Dim Drawwing As Image = Image.FromFile(Filepath)
        SetPageImage(Instance.PictureBox8, Drawwing)
    End Sub

    ''' <summary>
    ''' This is the longest page. It introduces the design quantities output and separates standard
    ''' quantities (zero shift, no error) from shifted quantities, whose machining and in-use
    ''' specifications differ. It targets TextBox7 and PictureBox7, so it replaces whatever Button21
    ''' or Button54 displayed.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        '説明文
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－概要－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】次の設計項目を計算して表示します．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　主要諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　設計諸量"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－設計諸量－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】設計諸量は基本諸元により定まります．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】設計諸量は諸元，諸元（設計図関連），その他の諸量です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】これらは設計，製作，評価する上で必要なあるいは有効な数値"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　であり重要です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】諸元は転位等を考慮した諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】諸元は下記の種類があります．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　標準諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　転位諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　　　　加工諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　　　　使用諸元"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【※】詳細は諸元取説を参照ください．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－標準諸量－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】標準諸量は転位零，誤差無の場合の設計諸量です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】標準諸元は標準諸量の１つです．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－転位諸量－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位諸量は転位や誤差がある場合の設計諸量です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位や誤差等がある場合，歯面加工と使用時では軸間距離が"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　異なり，かみあい状況も異なります．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】その為に，諸元を一元的に扱うのが難しくなり，数種類の諸元が"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　必要となります．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】さらには，解析が相当複雑となります．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】ここでは，転位や誤差等があるときの諸元を転位諸量（転位等諸"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　量）と呼びます．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位諸元は転位諸量の１つです．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位時の転位諸元としては加工諸元，使用諸元があります．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】これらの諸元は複雑，多岐に亘りますので，必要に応じて取捨選"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　択してご使用ください．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox7.Text &= vbCrLf
        ' The text tells the user that display-type selection has no effect on this page; this
        ' handler reads no such setting.
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】表示タイプ選択は無効です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－注意－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【※】表記のない長さの単位はｍｍ，角度の単位は度（°）です．"
        Instance.TextBox7.Text &= vbCrLf
        ' The file name contains a full-width space between 諸元 and 概要. An ASCII space typed here
        ' or in the file name on disk would make FromFile fail.
        Dim Filepath As String = GetExeAppPath() + "\System\画像\諸量設計\諸元　概要.png"
        Dim Drawwing As Image = Image.FromFile(Filepath)
        SetPageImage(Instance.PictureBox7, Drawwing)
    End Sub

    ''' <summary>
    ''' This is the shortest page: one heading and one sentence pointing to the main specification
    ''' table image.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        '説明文
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－主要諸元設計－　　"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】右図に主要諸元表を示します．"
        Instance.TextBox7.Text &= vbCrLf
        Dim Filepath As String = GetExeAppPath() + "\System\画像\諸量設計\主要諸元.png"
        Dim Drawwing As Image = Image.FromFile(Filepath)
        SetPageImage(Instance.PictureBox7, Drawwing)
    End Sub

    ''' <summary>
    ''' Explains the quantities display chart in three sections (drawing-related specifications,
    ''' specifications, and quantities), each with its item list and each restating its lead
    ''' sentence under its own heading.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        '説明文
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－諸量表示図－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】この図は諸元等を示す図で，設計，製作，評価する上で役立ち"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】諸元（設計図関連）は設計図に関連した各歯車の諸元を示します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】諸元は基本諸元および各歯車の諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】諸量は設定，解析等に関する諸量を示します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】長さの単位は（mm），角度の単位は（°）です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－諸元（設計図関連）－"
        Instance.TextBox7.Text &= vbCrLf
        ' Restates the summary sentence given earlier as the lead of this section, so a wording
        ' change to one copy needs the same change in the other to keep them consistent.
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】諸元（設計図関連）は設計図に関連した各歯車の諸元を示します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】標準歯形と転位歯形の2種類で示しています．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】誤差は零です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】この諸元は設計図の作成に必要な諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】項目は，以下の項目です．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　①歯車１諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　②歯車２諸元"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－諸元－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】諸元は基本諸元および各歯車の諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】標準歯形と転位歯形の2種類で示しています．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】標準歯形の転位および誤差は零です．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位歯形は下記の２種類で示しています．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　①加工諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　②使用諸元"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】項目は，以下の項目です．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　①基本諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　②歯車１諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　③歯車２諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　④基準ラック諸元"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－諸量－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】諸量は設定，解析に関する諸量を示します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】項目は，以下の項目です．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　①設定"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　②解析"
        Instance.TextBox7.Text &= vbCrLf
        ' The file name contains a full-width space and a full-width Ｗ, and both must match the
        ' file on disk exactly for FromFile to find it.
        Dim Filepath As String = GetExeAppPath() + "\System\画像\諸量設計\諸量表示図　諸量表示図Ｗ.png"
        Dim Drawwing As Image = Image.FromFile(Filepath)
        SetPageImage(Instance.PictureBox7, Drawwing)
    End Sub

End Class
