' Four click handlers fill a shared help pane: each rebuilds the text of Instance.TextBox6 from
' scratch and then loads a PNG from the System\画像\歯形修正 folder under GetExeAppPath() into
' Instance.PictureBox7 through SetPageImage. The text and picture controls are reached through
' Instance, so whichever of these buttons was pressed last decides what the pane shows. Every page
' starts by assigning vbCrLf, which throws away the previous page, and each later line is appended
' with a leading vbCrLf. Button20 picks one of two overview texts from radio buttons on
' Spurgear332.MDIParent1, while the other three handlers build their page unconditionally.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If Spurgear332.MDIParent1.RadioButton2.Checked = True Then
            ' Assigning here rather than appending is what clears the prior page. With the leading
            ' vbCrLf of the next append, the text becomes CRLF CRLF followed by the dashes, so the
            ' box shows two empty lines above the dashed banner.
            Instance.TextBox6.Text = vbCrLf
            ' Each &= reads the current Text, concatenates one more line and writes the whole
            ' string back, so lines appear exactly in the order of these statements.
            Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
            Instance.TextBox6.Text &= vbCrLf & "　　　　◆　概要　歯形修正　"
            Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"

            Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
            Instance.TextBox6.Text &= vbCrLf & "　－本解析－"
            ' Appending vbCrLf & "" adds only a line break, so each such statement yields one
            ' blank separator line between paragraphs.
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【★】低騒音歯形の設計と効果確認，副作用確認が可能です．"
            Instance.TextBox6.Text &= vbCrLf & ""


            Instance.TextBox6.Text &= vbCrLf & "　－騒音発生メカニズムと歯形修正－"
            Instance.TextBox6.Text &= vbCrLf & ""

            ' Full-width spaces do the indentation. A paragraph too long for one line is split
            ' across two appends, and the continuation starts with five full-width spaces instead
            ' of three so it is indented past the bracket marker.
            Instance.TextBox6.Text &= vbCrLf & "　　　【★】筆者は，前後の歯形のピッチ誤差の吸収時に角あたりが発生し，これ"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　により騒音が発生することを発見しました．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】従来より，ピッチ誤差が騒音に影響していることは知られていましたが，"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　発生メカニズムは不明でした．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【★】筆者はまた，この騒音は特殊な歯形修正により低減できるとの結論を"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　得ました．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】従来より，荷重により歯形が変形して干渉しその衝撃により騒音が発"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　生するとされてきました．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】また，この干渉を逃げ騒音を低減するために歯形修正が加えられる"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　とされてきました．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】なおこの考え方は，剛体の場合や軽荷重の場合のように歯形が変形"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　しないと見なせる場合には適用できません．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】従って，従来の考え方は，筆者の騒音発生メカニズム，特殊歯形修正"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　とは異なります．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　－解析内容－"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】具体的には，歯形や接触点の軌跡を示します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】これは，ピッチ誤差や歯形修正歯形がある場合も有効です．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】また各接触点での，角速度比，すべり率，相対曲率等も示します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】本解析により，騒音発生メカニズム，低騒音化メカニズム等の視覚"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　的把握が可能となります．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　－表示タイプ選択－"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】表示タイプは使用諸元が自動的に選択されます．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　【使用諸元】"
            Instance.TextBox6.Text &= vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　　計諸元です．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Dim filePath As String
            ' The path is plain string concatenation onto GetExeAppPath(), so the picture must sit
            ' in System\画像\歯形修正 below that folder. Both overview variants load this same 概要.png.
            filePath = GetExeAppPath() & "\System\画像\歯形修正\概要.png" 'イメージファイルのパスを決定
            ' Image.FromFile throws FileNotFoundException when the file is absent. There is no Try
            ' here, so the exception leaves the handler after TextBox6 has already been rewritten,
            ' and PictureBox7 is left as it was.
            Dim imgPic = Image.FromFile(filePath)
            SetPageImage(Instance.PictureBox7, imgPic)



        End If

        ' Both radio buttons must be checked. RadioButton21 alone, with RadioButton3 unchecked,
        ' falls through and changes nothing. This variant has a 【概要】 heading instead of the dashed
        ' banner used by the first one.
        If Spurgear332.MDIParent1.RadioButton21.Checked = True AndAlso Spurgear332.MDIParent1.RadioButton3.Checked = True Then
            ' This reassignment discards anything the first block wrote, which is why this variant
            ' is the one shown when both conditions are true.
            Instance.TextBox6.Text = vbCrLf
            Instance.TextBox6.Text &= vbCrLf & "　【概要】"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　－本ソフト－"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【★】本ソフトは，平歯車のピッチ誤差により発生する騒音を低減する，業界"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　初の低騒音歯形の設計評価ソフトです．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【★】低騒音歯形は基本的にインボリュートに特殊円弧歯形修正を加えたも"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　のです．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【★】設計には，設計・評価の繰り返しによる設計の最適化が必要です．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】歯形修正が補正不足の場合は騒音低減効果が低化し，過補正の場合"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　は副作用が発生します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】また，バランスが良くない場合も，騒音低減効果が低化します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【★】本ソフトは，多方面から評価できる独自の機能により，低騒音歯形を総"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　合的に評価し，設計の最適化を実現します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　－騒音発生メカニズムと特殊円弧歯形修正－"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【★】筆者は，前後の歯形のピッチ誤差の吸収時に角あたりが発生し，これ"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　により騒音が発生することを発見しました．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】従来より，ピッチ誤差が騒音に影響していることは知られていましたが，"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　発生メカニズムは不明でした．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【★】筆者はまた，この騒音は特殊な歯形修正により低減できるとの結論を"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　得ました．"
            Instance.TextBox6.Text &= vbCrLf & ""

            ' Unlike the first variant, this page gives the conventional linear modification its
            ' own heading and adds two closing paragraphs about checking the modified tooth
            ' surface.
            Instance.TextBox6.Text &= vbCrLf & "　－直線歯形修正－"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】従来より，荷重により歯形が変形して干渉しその衝撃により騒音が発"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　生するとされてきました．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】また，この干渉を逃げ騒音を低減するために直線歯形修正が加えら"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　れる．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】なお，この騒音低減は，剛体の場合や軽荷重の場合のように歯形が"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　変形しない場合には効果がありません．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【■】この直線修正歯形は，ピッチ誤差による騒音の観点から見た場合，"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　歯形修正が無い場合と同様にピッチ誤差による騒音が発生します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　－解析内容－"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】具体的には，前後の歯の歯形や接触点の軌跡を示します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】これは，ピッチ誤差や歯形修正歯形がある場合に対応しています．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】また各接触点での，角速度比，すべり率，相対曲率等を示します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】これらにより，騒音発生メカニズム，低騒音化メカニズム等の視覚"
            Instance.TextBox6.Text &= vbCrLf & "　　　　　的把握が可能となります．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】また修正歯面を示します．"
            Instance.TextBox6.Text &= vbCrLf & ""

            Instance.TextBox6.Text &= vbCrLf & "　　　【□】これにより，過補正による歯面に対する副作用を確認できます．"
            Instance.TextBox6.Text &= vbCrLf & ""

            ' This loads the same image as the first variant, so the two overview texts share one
            ' picture.
            Dim filePath As String
            filePath = GetExeAppPath() & "\System\画像\歯形修正\概要.png" 'イメージファイルのパスを決定
            Dim imgPic = Image.FromFile(filePath)
            SetPageImage(Instance.PictureBox7, imgPic)

        End If
    End Sub


    ''' <summary>
    ''' The under-correction page is built regardless of the radio buttons on MDIParent1. Its text
    ''' refers to an upper and a lower figure on the right, and the only image this handler loads is
    ''' 歯形修正不足.png.
    ''' </summary>
    Private Sub Button39_Click_2(sender As Object, e As EventArgs) Handles Button39.Click
        ' Starting with an assignment clears whatever page was shown before, as in every handler
        ' here.
        Instance.TextBox6.Text = vbCrLf

        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　NG例（補正不足）　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【※】ここでは円弧歯形修正の場合を扱います．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　－歯形修正不足－"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形修正不足の場合の評価は，歯形接触点軌跡図や諸特性図に"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　より可能です．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形修正不足の場合の例を右図上に示します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【★】歯形修正の量が不足すると充分な効果が得られなません．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【□】これは，接触点の移行時のすべり率や相対曲率が無限となる為で"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　－歯形の歯先Ｒ－"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' This second section covers tip rounding, the lower figure, after the under-correction
        ' example described above it.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形の歯先Ｒの場合の例を右図下に示します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ここでの歯先Ｒは歯先近くに円弧歯形修正が加えられた場合をさ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯先Ｒは角あたりの一種です．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【★】従って，歯先Ｒの場合は充分な効果が得られません．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【□】これは，接触点の移行時のすべり率や相対曲率が大きくなる為で"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox6.Text &= vbCrLf & ""


        Dim filePath As String
        ' The file name differs from the overview's image. A missing file raises the same
        ' exception from Image.FromFile and leaves the previous picture in place.
        filePath = GetExeAppPath() & "\System\画像\歯形修正\歯形修正不足.png" 'イメージファイルのパスを決定
        Dim imgPic = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox7, imgPic)

    End Sub

    ''' <summary>
    ''' The over-correction page has no radio-button checks. It is shorter than the under-correction
    ''' page, and its text refers to a single figure on the right, loaded from 歯形過修正.png.
    ''' </summary>
    Private Sub Button40_Click_1(sender As Object, e As EventArgs) Handles Button40.Click
        Instance.TextBox6.Text = vbCrLf

        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　NG例（歯形過修正）　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox6.Text &= vbCrLf & "　　　【※】ここでは円弧歯形修正の場合を扱います．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　－歯形過修正－"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形過修正の場合の評価は，歯面図により可能です．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯形過修正の場合の例を右図に示します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【★】歯形修正の量が大きすぎると副作用が発生します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' This paragraph lists the side effects that the tooth-surface figure is meant to reveal.
        ' It is the last text line before the image is loaded.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】副作用は歯形の歯先ショート，歯先の先細り等です．"
        Instance.TextBox6.Text &= vbCrLf & ""


        Dim filePath As String
        ' The path is built the same way as in the other handlers; only the file name changes.
        filePath = GetExeAppPath() & "\System\画像\歯形修正\歯形過修正.png" 'イメージファイルのパスを決定
        Dim imgPic = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox7, imgPic)

    End Sub

    ''' <summary>
    ''' The home-screen page explains the title and the File, Window and Help menu items. The lines
    ''' it appends are the same whatever state the radio buttons on MDIParent1 are in.
    ''' </summary>
    Private Sub Button33_Click_1(sender As Object, e As EventArgs) Handles Button33.Click
        Instance.TextBox6.Text = vbCrLf

        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　◆　ホーム１　"
        Instance.TextBox6.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　"

        Instance.TextBox6.Text &= vbCrLf & "　－①タイトル－"
        Instance.TextBox6.Text &= vbCrLf & ""

        ' The trailing full-width space inside this string is kept as part of the displayed line.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】ホーム　：本画面が本ソフトのホームであることを示します．　"
        Instance.TextBox6.Text &= vbCrLf & ""


        If Spurgear332.MDIParent1.RadioButton2.Checked = True Then


        End If

        If Spurgear332.MDIParent1.RadioButton21.Checked = True Then
            If Spurgear332.MDIParent1.RadioButton3.Checked = True Then

            End If

        End If

        ' Menu sections are grouped under bracketed headings. Rows of full-width dashes separate
        ' items only inside the File section, and the Window and Help items follow one another
        ' directly.
        Instance.TextBox6.Text &= vbCrLf & "　　　【ファイル】"

        Instance.TextBox6.Text &= vbCrLf & "　　　　□新規作成　：基本諸元設計の入力画面に移動します．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　－－－－－－－－－－－－－－－－"

        Instance.TextBox6.Text &= vbCrLf & "　　　　□開く　：基本諸元設計の入力諸元が入力されます．"
        ' The warning about opening other files is split over two appends, with deeper indentation
        ' so it sits under the item's description rather than under its box marker.
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　※誤動作を起こしますので本データ保存ファイル以外は開かな"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　　　いようにしてください．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　－－－－－－－－－－－－－－－－"

        Instance.TextBox6.Text &= vbCrLf & "　　　　□名前を付けて保存　：基本諸元設計の入力諸元が保存されます．"
        Instance.TextBox6.Text &= vbCrLf & "　　　　－－－－－－－－－－－－－－－－"

        Instance.TextBox6.Text &= vbCrLf & "　　　　□アプリケーションの終了　：ボタンを押すとアプリケーションが終了し"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　ます．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【ウィンドウ】"

        ' These three items have no blank line between them, so they appear as consecutive lines,
        ' unlike the paragraph-style pages above.
        Instance.TextBox6.Text &= vbCrLf & "　　　　□重ねて表示　：ウィンドが重ねて表示されます．"

        Instance.TextBox6.Text &= vbCrLf & "　　　　□左右に並べて表示　：ウィンドが左右に並べて表示されます．"

        Instance.TextBox6.Text &= vbCrLf & "　　　　□上下に並べて表示　：ウィンドが上下に並べて表示されます．"

        Instance.TextBox6.Text &= vbCrLf & "　　　　★ウィンドウ　：ウィンドウの名前が表示されます．項目を押すと各ウィン"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　ドウへ移動します．"
        Instance.TextBox6.Text &= vbCrLf & ""

        Instance.TextBox6.Text &= vbCrLf & "　　　【ヘルプ】"

        Instance.TextBox6.Text &= vbCrLf & "　　　　□バージョン情報　：バージョンが表示されています．"
        Instance.TextBox6.Text &= vbCrLf & ""


        Dim filePath As String
        ' This loads ホーム１.png from the same folder as the tooth-modification images. A missing
        ' file fails in Image.FromFile after the text has already been replaced, exactly as in the
        ' other handlers.
        filePath = GetExeAppPath() & "\System\画像\歯形修正\ホーム１.png" 'イメージファイルのパスを決定
        Dim imgPic = Image.FromFile(filePath)
        SetPageImage(Instance.PictureBox7, imgPic)

    End Sub


End Class
