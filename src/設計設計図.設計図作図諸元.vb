Partial Public Class 設計設計図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the detailed settings field by field. It then draws the drawing frame, three
    ''' title blocks, and the gear data, mating gear, material, notes, crowning and
    ''' tooth-profile tables onto 図設計図. The checks stop at the first empty field and run before
    ''' anything is drawn, so an incomplete form leaves the picture as it was. The reads of
    ''' TextBox97, 99 and 100 further down are not checked and can still throw after drawing has
    ''' begun.
    ''' </summary>
    Public Sub 設計図作図諸元()
        Dim π As Double = 3.14159265358979

        ' Every check compares with the exact empty string, so a field holding only a space
        ' passes. Where the field is then assigned to a Double, the text is converted at that
        ' assignment. A non-numeric or blank entry throws InvalidCastException there instead
        ' of showing the caution.
        If HomeDetailSettingsForm.Instance.TextBox12.Text = "" Then
            ' The detail form is shown, switched to the tab holding the empty field and
            ' raised, and then the caution appears, so the user lands on the page to fill in.
            ' Only the first empty field in this order is reported. Fields checked earlier
            ' have already been read, but nothing has been drawn yet.
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            ' Exit Sub leaves the whole method, so each later check runs only once every earlier
            ' field holds text. A user with several blank fields sees one caution per attempt and
            ' has to run the drawing again after each fix. Nothing read so far is kept between
            ' calls, since all of it lives in locals of this Sub.
            Exit Sub
        End If

        ' 名称, モジュール, 歯数 and 歯車 are kept as text and never converted, so any non-empty entry
        ' passes for them.
        Dim 名称 As String = HomeDetailSettingsForm.Instance.TextBox12.Text

        ' TextBox32 sits on TabPage12, not TabPage9 like its neighbours, so this check
        ' switches to that tab.
        If HomeDetailSettingsForm.Instance.TextBox32.Text = "" Then
            ' Every check reacts with the same four steps: show, select a tab, raise, then the
            ' caution. Only the TabPage on the second line differs between checks, so a field
            ' moved to another tab on the detail form needs that line changed here as well.
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim モジュール As String = HomeDetailSettingsForm.Instance.TextBox32.Text

        ' After the TabPage12 check, the sequence goes back to TabPage9. The page the user lands
        ' on therefore follows the order of the checks in this method, not the layout of the form.
        If HomeDetailSettingsForm.Instance.TextBox15.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 歯数 As String = HomeDetailSettingsForm.Instance.TextBox15.Text

        ' TextBox8 must not be empty, but any text at all passes, because 歯車 stays a String and is
        ' never converted.
        If HomeDetailSettingsForm.Instance.TextBox8.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 歯車 As String = HomeDetailSettingsForm.Instance.TextBox8.Text

        ' TextBox18 is checked here and converted on the line right after this block. For this
        ' field, an empty box gives the caution and non-numeric text gives an exception. Every
        ' later Double field behaves the same way.
        If HomeDetailSettingsForm.Instance.TextBox18.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub

        End If

        ' This is the first field converted to a number. From here on, a non-numeric entry
        ' ends the method with an exception rather than the caution.
        Dim x56 As Double = HomeDetailSettingsForm.Instance.TextBox18.Text
        ' x56 has already been converted before this check runs. When TextBox18 holds letters and
        ' TextBox20 is also empty, the conversion error comes first and the caution for TextBox20
        ' is never shown.
        If HomeDetailSettingsForm.Instance.TextBox20.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' α from TextBox20 is printed unchanged in row 6 (圧力角) of the gear data table, through the
        ' default Double-to-text conversion.
        Dim α As Double = HomeDetailSettingsForm.Instance.TextBox20.Text
        If HomeDetailSettingsForm.Instance.TextBox58.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 歯数ged As Double = HomeDetailSettingsForm.Instance.TextBox58.Text

        If HomeDetailSettingsForm.Instance.TextBox1.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If


        Dim ねじれ As Double = HomeDetailSettingsForm.Instance.TextBox1.Text
        If HomeDetailSettingsForm.Instance.TextBox4.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 正逆 As Double = HomeDetailSettingsForm.Instance.TextBox4.Text
        If HomeDetailSettingsForm.Instance.TextBox19.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' ねじ keeps TextBox19 as text and is printed exactly as typed in row 9 (ねじれ方向) of the gear
        ' data table. A direction written in words passes through untouched, unlike the Double
        ' rows, whose text is reformatted.
        Dim ねじ As String = HomeDetailSettingsForm.Instance.TextBox19.Text
        If HomeDetailSettingsForm.Instance.TextBox39.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 向き As String = HomeDetailSettingsForm.Instance.TextBox39.Text
        If HomeDetailSettingsForm.Instance.TextBox21.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' ﾋﾟｯﾁ円 fills row 10 (基準ピッチ円直径) of the gear data table. It is also the base of d2 further
        ' down, where TextBox21 is read a second time.
        Dim ﾋﾟｯﾁ円 As Double = HomeDetailSettingsForm.Instance.TextBox21.Text

        If HomeDetailSettingsForm.Instance.TextBox34.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' 転位 is the base of Da2 further down, which adds twice x56 to it. TextBox34 is read again
        ' just before that sum.
        Dim 転位 As Double = HomeDetailSettingsForm.Instance.TextBox34.Text


        If HomeDetailSettingsForm.Instance.TextBox25.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' BK from TextBox25 fills row 11 (転位量) of the gear data table.
        Dim BK As Double = HomeDetailSettingsForm.Instance.TextBox25.Text


        If HomeDetailSettingsForm.Instance.TextBox11.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim BK2 As Double = HomeDetailSettingsForm.Instance.TextBox11.Text


        If HomeDetailSettingsForm.Instance.TextBox23.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' 転位係数 from TextBox23 fills row 12 of the gear data table, the row labelled 全歯たけ, because
        ' values are matched to rows by index.
        Dim 転位係数 As Double = HomeDetailSettingsForm.Instance.TextBox23.Text


        If HomeDetailSettingsForm.Instance.TextBox7.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 全歯た As Double = HomeDetailSettingsForm.Instance.TextBox7.Text


        If HomeDetailSettingsForm.Instance.TextBox54.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 歯数δ As Double = HomeDetailSettingsForm.Instance.TextBox54.Text
        If HomeDetailSettingsForm.Instance.TextBox10.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 基準ｾﾝﾀｰ As Double = HomeDetailSettingsForm.Instance.TextBox10.Text
        If HomeDetailSettingsForm.Instance.TextBox30.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 基礎円 As Double = HomeDetailSettingsForm.Instance.TextBox30.Text
        If HomeDetailSettingsForm.Instance.TextBox57.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim BL As Double = HomeDetailSettingsForm.Instance.TextBox57.Text
        If HomeDetailSettingsForm.Instance.TextBox40.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 歯厚2 As Double = HomeDetailSettingsForm.Instance.TextBox40.Text
        If HomeDetailSettingsForm.Instance.TextBox41.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 歯数るす As Double = HomeDetailSettingsForm.Instance.TextBox41.Text
        If HomeDetailSettingsForm.Instance.TextBox56.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 仕上げ法 As Double = HomeDetailSettingsForm.Instance.TextBox56.Text
        If HomeDetailSettingsForm.Instance.TextBox27.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' 材質 from TextBox27 is what row 15 (仕上げ方法) of the gear data table prints. The material
        ' table further down reads TextBox17 and TextBox16 instead, so TextBox27 does not appear
        ' in that table.
        Dim 材質 As String = HomeDetailSettingsForm.Instance.TextBox27.Text
        If HomeDetailSettingsForm.Instance.TextBox53.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 精度 As String = HomeDetailSettingsForm.Instance.TextBox53.Text
        If HomeDetailSettingsForm.Instance.TextBox3.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' 級 becomes a Double here. Entries such as 5 and 5.0 therefore both print as 5 in row 16,
        ' and an entry with a letter in it throws at this line.
        Dim 級 As Double = HomeDetailSettingsForm.Instance.TextBox3.Text
        If HomeDetailSettingsForm.Instance.TextBox55.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 歯数4 As Double = HomeDetailSettingsForm.Instance.TextBox55.Text
        If HomeDetailSettingsForm.Instance.TextBox24.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 中心 As Double = HomeDetailSettingsForm.Instance.TextBox24.Text
        If HomeDetailSettingsForm.Instance.TextBox14.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim D As Double = HomeDetailSettingsForm.Instance.TextBox14.Text
        If HomeDetailSettingsForm.Instance.TextBox48.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim DB As Double = HomeDetailSettingsForm.Instance.TextBox48.Text
        If HomeDetailSettingsForm.Instance.TextBox26.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' B from TextBox26 fills row 6 (バックラッシュ) of the mating gear table.
        Dim B As Double = HomeDetailSettingsForm.Instance.TextBox26.Text
        If HomeDetailSettingsForm.Instance.TextBox46.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim BD As Double = HomeDetailSettingsForm.Instance.TextBox46.Text
        If HomeDetailSettingsForm.Instance.TextBox17.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        ' 硬度 and 硬化 keep TextBox17 and TextBox16 as text. The material table reads the same two
        ' boxes again straight from the form, so these two checks are what keep an empty material
        ' or treatment entry from reaching the drawing.
        Dim 硬度 As String = HomeDetailSettingsForm.Instance.TextBox17.Text
        If HomeDetailSettingsForm.Instance.TextBox51.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 処理 As String = HomeDetailSettingsForm.Instance.TextBox51.Text
        If HomeDetailSettingsForm.Instance.TextBox16.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 硬化 As String = HomeDetailSettingsForm.Instance.TextBox16.Text
        If HomeDetailSettingsForm.Instance.TextBox50.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage9
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If

        Dim 深さM As String = HomeDetailSettingsForm.Instance.TextBox50.Text

        ' HBdo is read before its emptiness test. Reading Text into a String cannot throw, so for
        ' this field only the Double conversion inside the Else can fail.
        Dim HBdo As String = HomeDetailSettingsForm.Instance.TextBox108.Text
        '相手歯車
        If HomeDetailSettingsForm.Instance.TextBox108.Text = "" Then
            ' From the mating-gear fields on, each check is written as If ... Else ... End If,
            ' with the conversion inside the Else rather than after End If. The user sees the same
            ' result as before: a caution when the box is empty and an exception when it holds
            ' text that will not convert.
            HomeDetailSettingsForm.Instance.Show()
            ' Mating-gear and surface-roughness fields are on TabPage10, so from here the
            ' empty-field checks open that page.
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            ' Xj belongs to the Else block and goes out of scope at End If. The lasting effect of
            ' this line is that TextBox108 must convert to a Double before the method can
            ' continue.
            Dim Xj As Double = HomeDetailSettingsForm.Instance.TextBox108.Text
        End If

        ' Nj is taken as text before its test, like HBdo. The Double conversion of TextBox109
        ' follows in the Else branch.
        Dim Nj As String = HomeDetailSettingsForm.Instance.TextBox109.Text
        '相手歯数
        If HomeDetailSettingsForm.Instance.TextBox109.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim Ｚj As Double = HomeDetailSettingsForm.Instance.TextBox109.Text
        End If

        ' These four boxes are read as text with no emptiness test. An empty TextBox2, TextBox5,
        ' TextBox28 or TextBox6 neither stops the method nor brings up the caution.
        Dim AR4 As String = HomeDetailSettingsForm.Instance.TextBox2.Text
        Dim BC As String = HomeDetailSettingsForm.Instance.TextBox5.Text
        Dim 中心kyori As String = HomeDetailSettingsForm.Instance.TextBox28.Text
        Dim BCM As String = HomeDetailSettingsForm.Instance.TextBox6.Text

        ' The mating-gear numeric fields are checked in the order 78, 76, 77, 75, 72, 70, 74, 71,
        ' 69, 73. The caution points at the first empty one in that sequence, which is not their
        ' numeric order.
        If HomeDetailSettingsForm.Instance.TextBox78.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            ' As with Xj, S2 lives only inside this Else. What carries forward is the fact that
            ' TextBox78 converted without error.
            Dim S2 As Double = HomeDetailSettingsForm.Instance.TextBox78.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox76.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SA2 As Double = HomeDetailSettingsForm.Instance.TextBox76.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox77.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SB2 As Double = HomeDetailSettingsForm.Instance.TextBox77.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox75.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SD22 As Double = HomeDetailSettingsForm.Instance.TextBox75.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox72.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SD12 As Double = HomeDetailSettingsForm.Instance.TextBox72.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox70.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SD13 As Double = HomeDetailSettingsForm.Instance.TextBox70.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox74.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SD23 As Double = HomeDetailSettingsForm.Instance.TextBox74.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox71.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SD3M As Double = HomeDetailSettingsForm.Instance.TextBox71.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox69.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SD1M As Double = HomeDetailSettingsForm.Instance.TextBox69.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox73.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim SD2M As Double = HomeDetailSettingsForm.Instance.TextBox73.Text
        End If

        '表面粗度
        If HomeDetailSettingsForm.Instance.TextBox60.Text = "" Then
            ' The surface-roughness fields are checked in the order 60, 61, 66, 63, 68, 64, 59,
            ' 65, 62, 67. Each must hold text that converts to a Double, and each opens TabPage10
            ' when it is empty.
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            ' RMAX1 and the other roughness values are scoped to their Else blocks, like S2. Each
            ' only has to convert for the method to go on.
            Dim RMAX1 As Double = HomeDetailSettingsForm.Instance.TextBox60.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox61.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim RMAX2 As Double = HomeDetailSettingsForm.Instance.TextBox61.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox66.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim RMAXF As Double = HomeDetailSettingsForm.Instance.TextBox66.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox63.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim RA1 As Double = HomeDetailSettingsForm.Instance.TextBox63.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox68.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim RA2 As Double = HomeDetailSettingsForm.Instance.TextBox68.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox64.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim Rz1 As Double = HomeDetailSettingsForm.Instance.TextBox64.Text
        End If


        If HomeDetailSettingsForm.Instance.TextBox59.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim RZ2 As Double = HomeDetailSettingsForm.Instance.TextBox59.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox65.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim RZF As Double = HomeDetailSettingsForm.Instance.TextBox65.Text
        End If


        If HomeDetailSettingsForm.Instance.TextBox62.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim RSM1 As Double = HomeDetailSettingsForm.Instance.TextBox62.Text
        End If

        If HomeDetailSettingsForm.Instance.TextBox67.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage10
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        Else
            Dim RSM2 As Double = HomeDetailSettingsForm.Instance.TextBox67.Text
        End If


        If HomeDetailSettingsForm.Instance.TextBox87.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            ' h1 to h4, HJ1 to HJ3 and A0 are on TabPage12, the same page as TextBox32.
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        ' h1 to h4 are converted right after their checks, outside any Else block. They therefore
        ' stay in scope up to the profile tables at the end of the method.
        Dim h1 As Double = HomeDetailSettingsForm.Instance.TextBox87.Text

        If HomeDetailSettingsForm.Instance.TextBox85.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim h2 As Double = HomeDetailSettingsForm.Instance.TextBox85.Text

        If HomeDetailSettingsForm.Instance.TextBox86.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim h3 As Double = HomeDetailSettingsForm.Instance.TextBox86.Text

        If HomeDetailSettingsForm.Instance.TextBox84.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim h4 As Double = HomeDetailSettingsForm.Instance.TextBox84.Text

        If HomeDetailSettingsForm.Instance.TextBox44.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        ' HJ1 to HJ3 are declared at method level like h1, so the crowning table drawn further
        ' down can still read them.
        Dim HJ1 As Double = HomeDetailSettingsForm.Instance.TextBox44.Text

        If HomeDetailSettingsForm.Instance.TextBox38.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim HJ2 As Double = HomeDetailSettingsForm.Instance.TextBox38.Text

        If HomeDetailSettingsForm.Instance.TextBox43.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        Dim HJ3 As Double = HomeDetailSettingsForm.Instance.TextBox43.Text

        If HomeDetailSettingsForm.Instance.TextBox36.Text = "" Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage12
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定の空白部を半角の数値で入力してください．"
            Exit Sub
        End If
        ' A0 is the last field checked. Once it passes, every check has run, and the method moves
        ' on to the calculation and the drawing with no further cautions, apart from the unchecked
        ' reads in the profile tables.
        Dim A0 As Double = HomeDetailSettingsForm.Instance.TextBox36.Text

        ' Reassigning x56, ﾋﾟｯﾁ円 and 転位 from the same boxes yields the values already held. No
        ' step between the first reads and this point writes to those text boxes.
        x56 = HomeDetailSettingsForm.Instance.TextBox18.Text
        ﾋﾟｯﾁ円 = HomeDetailSettingsForm.Instance.TextBox21.Text
        転位 = HomeDetailSettingsForm.Instance.TextBox34.Text

        ' d2 is ﾋﾟｯﾁ円 plus twice x56, and Da2 is 転位 plus twice x56. For example, ﾋﾟｯﾁ円 = 60
        ' and x56 = 2 give d2 = (30 + 2) × 2 = 64.
        Dim d2 As Double = (ﾋﾟｯﾁ円 / 2 + x56) * 2
        ' Example for Da2: 転位 = 70 and x56 = 2 give (35 + 2) × 2 = 74, which then goes through the
        ' same six-decimal rounding as d2.
        Dim Da2 As Double = (転位 / 2 + x56) * 2

        ' Rounds d2, and then Da2, to six decimal places. The value is scaled by 1000000 and
        ' floored with Int, and one is added back when the dropped part is above 0.5. For
        ' example, 62.1234567 becomes 62123456.7, then 62123456, then 62123457, giving
        ' 62.123457. A dropped part of exactly 0.5 is not rounded up. Int floors toward minus
        ' infinity, so a negative value is rounded from below: -1.2345674 gives -1.234567.
        Dim mOxi1 As Double = 1000000
        ' tmpVal carries the value being rounded. d2 is rounded first and written back before
        ' tmpVal and tmpInt are reused for Da2.
        Dim tmpVal As Double = d2
        ' Scaling by 1000000 moves the sixth decimal into the units place, so Int on the next line
        ' cuts off everything after it.
        tmpVal *= mOxi1
        ' Int with a Double argument returns a Double. A scaled value far beyond the Integer
        ' range, such as 5000 × 1000000, is therefore floored without overflow.
        Dim tmpInt As Double = Int(tmpVal)
        If tmpVal - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        ' Dividing by mOxi1 gives the nearest Double to the six-decimal result, not an exact
        ' decimal. 62123457 / 1000000 is stored as the binary value closest to 62.123457.
        tmpVal = tmpInt / mOxi1
        d2 = tmpVal
        ' Only tmpVal and tmpInt are reused from here on. d2 already holds its rounded value, so
        ' overwriting them does not disturb it.
        tmpVal = Da2
        tmpVal *= mOxi1
        tmpInt = Int(tmpVal)
        If tmpVal - tmpInt > 0.5 Then
            tmpInt += 1
        End If
        tmpVal = tmpInt / mOxi1
        Da2 = tmpVal

        '図面作成

        Dim m As Integer

        ' Also the inset of the frame from every picture edge. Every title block and table
        ' below is placed relative to Width - WdStart1 and Height - WdStart1, so changing it
        ' moves all of them together.
        Dim WdStart1 As Double = 20 '枠線の高さ　図の番号(1/1)に使用

        ' The corners are Single while the L values are Double. PictureBox37.Width minus WdStart1
        ' is computed as a Double and narrowed to Single on assignment, which keeps pixel-sized
        ' values such as 1180 exact.
        Dim PX1, PY1, PZ1, PX2, PY2, PZ2, PX3, PY3, PZ3, PX4, PY4, PZ4 As Single
        ' LX1 to LZ2 hold the two ends of the edge being drawn. Every For m loop refills them from
        ' the current P corners before each 枠線 call, so their earlier contents never matter.
        Dim LX1, LY1, LZ1, LX2, LY2, LZ2 As Double

        ' The frame corners run, on screen with y growing downward, from P1 top-left to P2
        ' bottom-left, P3 bottom-right and P4 top-right. PX2 and PY4 are the literal 20 rather
        ' than WdStart1, so they line up with the other corners only while WdStart1 is 20.
        PX1 = WdStart1
        PY1 = WdStart1
        ' Every z value in this method is 0. Slots 2 and 5 of each edge array, and slot 2 of each
        ' text array, therefore always carry 0.
        PZ1 = 0
        PX2 = 20
        ' With PictureBox37.Height = 850, PY2 and PY3 come to 830. PX3 and PX4 are Width − 20, for
        ' example 1180 for a picture 1200 wide.
        PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1
        PZ2 = 0
        PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1
        PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1
        PZ3 = 0
        PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1
        PY4 = 20
        PZ4 = 0

        ' Edge m joins corner m to the next corner, and edge 4 closes back to P1. Every
        ' rectangle below uses the same four-way selection, so a rectangle is always described
        ' by its four corners in this order.
        For m = 1 To 4

            ' The edge is picked by four separate If tests, not ElseIf. Each m matches exactly one
            ' of them, so the order of the tests does not change the result.
            If m = 1 Then
                LX1 = PX1
                LY1 = PY1
                LZ1 = PZ1
                LX2 = PX2
                LY2 = PY2
                LZ2 = PZ2
            End If
            If m = 2 Then
                LX1 = PX2
                LY1 = PY2
                LZ1 = PZ2
                LX2 = PX3
                LY2 = PY3
                LZ2 = PZ3
            End If
            If m = 3 Then
                LX1 = PX3
                LY1 = PY3
                LZ1 = PZ3
                LX2 = PX4
                LY2 = PY4
                LZ2 = PZ4
            End If
            If m = 4 Then
                LX1 = PX4
                LY1 = PY4
                LZ1 = PZ4
                LX2 = PX1
                LY2 = PY1
                LZ2 = PZ1
            End If

            図設計図.Instance.RadioButton41.Checked = True
            ' Each edge goes to 枠線 three times, with RadioButton41, then 46, then 45 checked.
            ' The last statement of the pass checks RadioButton41 again, and the first title
            ' block is drawn in that state. Slots 0 to 2 and 3 to 5 hold the two ends of the
            ' edge, slot 7 is 0 and slot 8 is 1. Slot 6 and slots 9 to 30 stay 0.
            Dim STEP5(30) As Double
            STEP5(0) = LX1
            STEP5(1) = LY1
            STEP5(2) = LZ1
            STEP5(3) = LX2
            STEP5(4) = LY2
            STEP5(5) = LZ2
            ' Border edges use the same slot layout as the title block cells: the two ends in
            ' slots 0 to 5, 0 in slot 7 and 1 in slot 8, with nothing in slot 19.
            STEP5(7) = 0
            STEP5(8) = 1
            図設計図.Instance.枠線(STEP5)

            図設計図.Instance.RadioButton46.Checked = True '中太線
            ' STEP7 repeats STEP5 slot for slot. Only the radio button checked before the call
            ' differs, so the same edge reaches 枠線 under a second setting.
            Dim STEP7(30) As Double
            STEP7(0) = LX1
            STEP7(1) = LY1
            STEP7(2) = LZ1
            STEP7(3) = LX2
            STEP7(4) = LY2
            STEP7(5) = LZ2
            STEP7(7) = 0
            STEP7(8) = 1
            図設計図.Instance.枠線(STEP7)

            図設計図.Instance.RadioButton45.Checked = True '太線
            ' STEP6 is the third copy of the edge and is sent with RadioButton45 checked. The
            ' frame therefore gets twelve 枠線 calls, three for each of its four edges.
            Dim STEP6(30) As Double
            STEP6(0) = LX1
            STEP6(1) = LY1
            STEP6(2) = LZ1
            STEP6(3) = LX2
            STEP6(4) = LY2
            STEP6(5) = LZ2
            STEP6(7) = 0
            STEP6(8) = 1
            図設計図.Instance.枠線(STEP6)
            図設計図.Instance.RadioButton41.Checked = True '実線に戻す

        Next m

        '枠文字
        Dim w_HEIGHT As Single    '表題欄高さ
        ' w_DWIDTH is the text inset from a cell's top-left corner and is 4 in every section.
        ' w_WIDTH4 is the header depth in the tables and the full box height in the notes box.
        Dim w_DWIDTH As Single
        Dim w_WIDTH1 As Single
        Dim w_WIDTH2 As Single
        Dim w_WIDTH4 As Single
        Dim w_WIDTH5 As Single
        Dim w_WIDTH7 As Single
        Dim w_PLUS As Single '文字挿入高さ
        ' ENN is declared once for the whole method. A row that assigns nothing to it writes
        ' whatever the previous assignment left, and this holds across tables as well as across
        ' rows.
        Dim ENN As String
        Dim ZU1 As String

        ' Title block layout, measured from the frame's bottom-right corner (W - 20, H - 20),
        ' where W and H are PictureBox37's Width and Height. Labels take 100 across and values
        ' 200, so labels span W - 320 to W - 220 and values W - 220 to W - 20. Row 1 is 30
        ' high at the bottom, from H - 50 to H - 20. Rows 2 to 7 are 20 high and stack upward,
        ' so row 2 covers H - 70 to H - 50 and row 7 covers H - 170 to H - 150.
        Dim n As Integer
        ' The title block rows are drawn from the bottom up. n = 1 is the 30-high name row at the
        ' frame's corner and n = 7 is the top row.
        For n = 1 To 7
            w_PLUS = 0
            If n = 1 Then
                w_PLUS = 1 '図面の名称は２段分の文字の高さで囲む．
            End If

            ' These widths are reset on every pass. The tables further down reuse the same
            ' variables with other values, so each section sets all of them before computing
            ' corners.
            w_WIDTH1 = 100
            w_WIDTH2 = 200
            w_HEIGHT = 30
            w_WIDTH5 = 20
            w_DWIDTH = 4

            ' Row 1 alone uses the 30-high band. Every other row is placed with n - 1 and n -
            ' 2 steps of w_WIDTH5 above that band.
            If n = 1 Then '図名，図番
                ' With Width = 1200 and Height = 850, row 1's label cell runs from x 880 to 980
                ' and from y 800 to 830.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0
            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                ' For n = 3 this gives PY1 = H − 20 − 30 − 40 = H − 90 and PY2 = H − 70. With H =
                ' 850 the row spans y 760 to 780.
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ4 = 0
            End If

            ' Label-cell edges go out in corner order. The value cell traced next shares the
            ' vertical line at W − 220, so that line reaches 枠線 twice in every row.
            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If

                ' Dim inside the loop allocates a fresh 31-slot array on every pass, so no
                ' slot keeps a value from the previous edge. In the title blocks, label cells
                ' send 0 in slot 7 and value cells send 5. Slot 19 carries w_PLUS, which is 1
                ' only for row 1.
                Dim HSA5(30) As Double
                HSA5(0) = LX1
                HSA5(1) = LY1
                HSA5(2) = LZ1
                HSA5(3) = LX2
                HSA5(4) = LY2
                HSA5(5) = LZ2
                HSA5(7) = 0
                HSA5(8) = 1
                HSA5(19) = w_PLUS
                図設計図.Instance.枠線(HSA5)
            Next m

            If n = 1 Then ENN = "図名"
            If n = 2 Then ENN = "図番"
            If n = 3 Then ENN = "会社名"
            If n = 4 Then ENN = "設計者"
            If n = 5 Then ENN = "照査"
            If n = 6 Then ENN = "承認"
            ' 作成日 is the top row, n = 7, which spans H − 170 to H − 150. That is also the title
            ' block's upper limit, which the notes box and tables must stay above.
            If n = 7 Then ENN = "作成日"

            ' MOJIRT is an Object array, so slots left unset are Nothing rather than 0. The
            ' text is anchored w_DWIDTH = 4 in from the cell's top-left corner.
            Dim MOJIRT(12) As Object
            ' With PX1 = 880, the label text starts at x 884. PY1 + 4 puts it 4 below the cell's
            ' top line.
            MOJIRT(0) = PX1 + w_DWIDTH
            MOJIRT(1) = PY1 + w_DWIDTH
            MOJIRT(2) = PZ1
            MOJIRT(3) = ENN
            ' Every text call in this method passes 0 in slot 8, while every edge call passes 1 in
            ' the same slot.
            MOJIRT(8) = 0
            図設計図.Instance.枠文字(MOJIRT)


            ' The value cell uses the same row heights, shifted right into the 200-wide column
            ' that ends at the frame edge.
            If n = 1 Then
                ' Only the x values change from the label cell: W − 220 and W − 20 replace W − 320
                ' and W − 220. Each y value is the same as in the label cell drawn just before.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0

            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If


                Dim HSA4(30) As Double
                HSA4(0) = LX1
                HSA4(1) = LY1
                HSA4(2) = LZ1
                HSA4(3) = LX2
                HSA4(4) = LY2
                HSA4(5) = LZ2
                ' The shared line at W − 220 is sent once with 0 in slot 7, as a label edge, and
                ' once with 5, as a value edge.
                HSA4(7) = 5
                HSA4(8) = 1
                HSA4(19) = w_PLUS
                図設計図.Instance.枠線(HSA4)
            Next m
            '2段目の処理
            If n = 1 Then ENN = HomeDetailSettingsForm.Instance.TextBox88.Text
            ' The drawing-number suffix counts one sheet, plus one when RadioButton59 is
            ' checked and one when RadioButton50 is checked. So 60 with 51 gives no suffix,
            ' either single extra gives (1/2), and 59 with 50 gives (1/3). Where more than one
            ' pair matches, the later If wins. ZU1 is declared once for the whole method. When
            ' no pair matches, it keeps what the previous block assigned, and in this first
            ' block it is Nothing, so the number prints bare.
            If n = 2 Then

                ' Each pair is tested with And on two Checked flags. The result depends only on
                ' which of RadioButton59 and 60, and which of RadioButton50 and 51, are checked.
                If HomeDetailSettingsForm.Instance.RadioButton60.Checked = True And HomeDetailSettingsForm.Instance.RadioButton51.Checked = True Then
                    ZU1 = ""
                End If
                ' RadioButton60 with 50 and RadioButton59 with 51 both give a 1/2 suffix. Only the
                ' first of the two strings ends in a space.
                If HomeDetailSettingsForm.Instance.RadioButton60.Checked = True And HomeDetailSettingsForm.Instance.RadioButton50.Checked = True Then
                    ZU1 = " (1/2) "
                End If
                If HomeDetailSettingsForm.Instance.RadioButton59.Checked = True And HomeDetailSettingsForm.Instance.RadioButton51.Checked = True Then
                    ZU1 = " (1/2)"
                End If
                ' This test comes last, so when its pair matches, its suffix replaces any result
                ' from the tests above.
                If HomeDetailSettingsForm.Instance.RadioButton59.Checked = True And HomeDetailSettingsForm.Instance.RadioButton50.Checked = True Then
                    ZU1 = " (1/3) "
                End If

                ' With two Strings, + joins them. TextBox90 holding A-100 and ZU1 = " (1/3) " give
                ' "A-100 (1/3) ", trailing space included.
                ENN = HomeDetailSettingsForm.Instance.TextBox90.Text + ZU1

            End If
            ' Rows 3 to 7 print their boxes straight from the form with no emptiness test. An
            ' empty company, designer, checker, approver or date box leaves its value cell blank
            ' and does not stop the drawing.
            If n = 3 Then ENN = HomeDetailSettingsForm.Instance.TextBox129.Text
            If n = 4 Then ENN = HomeDetailSettingsForm.Instance.TextBox94.Text
            If n = 5 Then ENN = HomeDetailSettingsForm.Instance.TextBox125.Text
            If n = 6 Then ENN = HomeDetailSettingsForm.Instance.TextBox128.Text
            If n = 7 Then ENN = HomeDetailSettingsForm.Instance.TextBox91.Text

            ' MOJIRT1 is a fresh array for every row. Slot 0 takes the value cell's x plus 4, for
            ' example 984 for a picture 1200 wide.
            Dim MOJIRT1(12) As Object
            MOJIRT1(0) = PX1 + w_DWIDTH
            MOJIRT1(1) = PY1 + w_DWIDTH
            MOJIRT1(2) = PZ1
            MOJIRT1(3) = ENN
            MOJIRT1(8) = 0
            図設計図.Instance.枠文字(MOJIRT1)
        Next n

        図設計図.Instance.RadioButton46.Checked = True
        ' The second title block repeats the first at exactly the same coordinates, but with
        ' RadioButton46 checked. The crowning table further down is drawn in the same state,
        ' and this block's caption reads (クラウニング).
        For n = 1 To 7
            ' The loop body repeats the first block line for line. Any layout change to one title
            ' block has to be made in all three, or they will no longer lie on top of each other.
            w_PLUS = 0

            If n = 1 Then
                w_PLUS = 1 '図面の名称は２段分の文字の高さで囲む．
            End If

            w_WIDTH1 = 100
            w_WIDTH2 = 200
            w_HEIGHT = 30
            w_WIDTH5 = 20
            w_DWIDTH = 4

            If n = 1 Then '図名，図番
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0
            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If

                Dim HSA5(30) As Double
                HSA5(0) = LX1
                HSA5(1) = LY1
                HSA5(2) = LZ1
                HSA5(3) = LX2
                HSA5(4) = LY2
                HSA5(5) = LZ2
                HSA5(7) = 0
                HSA5(8) = 1
                HSA5(19) = w_PLUS
                図設計図.Instance.枠線(HSA5)
            Next m

            If n = 1 Then ENN = "図名"
            If n = 2 Then ENN = "図番"
            If n = 3 Then ENN = "会社名"
            If n = 4 Then ENN = "設計者"
            If n = 5 Then ENN = "照査"
            If n = 6 Then ENN = "承認"
            If n = 7 Then ENN = "作成日"

            Dim MOJIRT(12) As Object
            MOJIRT(0) = PX1 + w_DWIDTH
            MOJIRT(1) = PY1 + w_DWIDTH
            MOJIRT(2) = PZ1
            MOJIRT(3) = ENN
            MOJIRT(8) = 0
            図設計図.Instance.枠文字(MOJIRT)


            ' These are the same value-cell corners as in the first block: W − 220 to W − 20, with
            ' unchanged row heights.
            If n = 1 Then
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0

            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If


                ' The value-cell edges again carry 5 in slot 7 and w_PLUS in slot 19, matching the
                ' first block argument for argument.
                Dim HSA4(30) As Double
                HSA4(0) = LX1
                HSA4(1) = LY1
                HSA4(2) = LZ1
                HSA4(3) = LX2
                HSA4(4) = LY2
                HSA4(5) = LZ2
                HSA4(7) = 5
                HSA4(8) = 1
                HSA4(19) = w_PLUS
                図設計図.Instance.枠線(HSA4)
            Next m
            '2段目の処理
            If n = 1 Then ENN = HomeDetailSettingsForm.Instance.TextBox88.Text
            If n = 2 Then

                ' In this block the suffix is empty whenever RadioButton60 is checked,
                ' whatever RadioButton50 or 51 hold. With RadioButton59 checked it is (2/2) or
                ' (2/3), so this block counts as sheet 2.
                If HomeDetailSettingsForm.Instance.RadioButton60.Checked = True Then
                    ZU1 = ""
                End If
                If HomeDetailSettingsForm.Instance.RadioButton59.Checked = True And HomeDetailSettingsForm.Instance.RadioButton51.Checked = True Then
                    ZU1 = " (2/2)"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton59.Checked = True And HomeDetailSettingsForm.Instance.RadioButton50.Checked = True Then
                    ZU1 = " (2/3) "

                End If
                ENN = HomeDetailSettingsForm.Instance.TextBox90.Text + ZU1


            End If
            If n = 3 Then ENN = HomeDetailSettingsForm.Instance.TextBox129.Text
            If n = 4 Then ENN = HomeDetailSettingsForm.Instance.TextBox94.Text
            If n = 5 Then ENN = HomeDetailSettingsForm.Instance.TextBox125.Text
            If n = 6 Then ENN = HomeDetailSettingsForm.Instance.TextBox128.Text
            If n = 7 Then ENN = HomeDetailSettingsForm.Instance.TextBox91.Text

            Dim MOJIRT1(12) As Object
            MOJIRT1(0) = PX1 + w_DWIDTH
            MOJIRT1(1) = PY1 + w_DWIDTH
            MOJIRT1(2) = PZ1
            MOJIRT1(3) = ENN
            MOJIRT1(8) = 0
            図設計図.Instance.枠文字(MOJIRT1)

            'クラウニングの処理
            If n = 1 Then
                ' The caption goes at PY1 + 15, halfway down the 30-high name cell. It sits
                ' below the name written from TextBox88, in the value column starting at W -
                ' 220.
                Dim MOJIRT2(12) As Object
                MOJIRT2(0) = PX1 + w_DWIDTH
                MOJIRT2(1) = PY1 + w_DWIDTH + w_HEIGHT / 2 - w_DWIDTH
                MOJIRT2(2) = PZ1
                MOJIRT2(3) = "  (クラウニング)"
                MOJIRT2(8) = 0
                図設計図.Instance.枠文字(MOJIRT2)
            End If

        Next n

        図設計図.Instance.RadioButton41.Checked = True

        図設計図.Instance.RadioButton45.Checked = True
        ' The third title block again uses the same coordinates, with RadioButton45 checked.
        ' That is the state in which the tooth-profile tables at the end are drawn.
        For n = 1 To 7
            w_PLUS = 0

            If n = 1 Then
                w_PLUS = 1 '図面の名称は２段分の文字の高さで囲む．
            End If

            ' These constants must match the first two blocks. A different w_WIDTH2 here would
            ' move the third block off the other two.
            w_WIDTH1 = 100
            w_WIDTH2 = 200
            w_HEIGHT = 30
            w_WIDTH5 = 20
            w_DWIDTH = 4

            If n = 1 Then '図名，図番
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0
            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If

                Dim HSA5(30) As Double
                HSA5(0) = LX1
                HSA5(1) = LY1
                HSA5(2) = LZ1
                HSA5(3) = LX2
                HSA5(4) = LY2
                HSA5(5) = LZ2
                HSA5(7) = 0
                HSA5(8) = 1
                HSA5(19) = w_PLUS
                図設計図.Instance.枠線(HSA5)
            Next m

            If n = 1 Then ENN = "図名"
            If n = 2 Then ENN = "図番"
            If n = 3 Then ENN = "会社名"
            If n = 4 Then ENN = "設計者"
            If n = 5 Then ENN = "照査"
            If n = 6 Then ENN = "承認"
            If n = 7 Then ENN = "作成日"

            Dim MOJIRT(12) As Object
            MOJIRT(0) = PX1 + w_DWIDTH
            MOJIRT(1) = PY1 + w_DWIDTH
            MOJIRT(2) = PZ1
            MOJIRT(3) = ENN
            MOJIRT(8) = 0
            図設計図.Instance.枠文字(MOJIRT)


            If n = 1 Then
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0

            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 2)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT - w_WIDTH5 * (n - 1)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If


                Dim HSA4(30) As Double
                HSA4(0) = LX1
                HSA4(1) = LY1
                HSA4(2) = LZ1
                HSA4(3) = LX2
                HSA4(4) = LY2
                HSA4(5) = LZ2
                HSA4(7) = 5
                HSA4(8) = 1
                HSA4(19) = w_PLUS
                図設計図.Instance.枠線(HSA4)
            Next m
            '2段目の処理
            If n = 1 Then ENN = HomeDetailSettingsForm.Instance.TextBox88.Text
            If n = 2 Then

                ' Here RadioButton51 alone empties the suffix. With RadioButton50 checked this
                ' block is the last sheet: (2/2) without RadioButton59, and (3/3) with it.
                If HomeDetailSettingsForm.Instance.RadioButton51.Checked = True Then
                    ZU1 = ""
                End If
                If HomeDetailSettingsForm.Instance.RadioButton60.Checked = True And HomeDetailSettingsForm.Instance.RadioButton50.Checked = True Then
                    ZU1 = " (2/2)"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton59.Checked = True And HomeDetailSettingsForm.Instance.RadioButton50.Checked = True Then
                    ZU1 = " (3/3) "
                End If
                ' Worked cases for this block: RadioButton60 with 51 gives the bare number, 60
                ' with 50 gives (2/2), 59 with 50 gives (3/3), and 59 with 51 gives no suffix.
                ENN = HomeDetailSettingsForm.Instance.TextBox90.Text + ZU1


            End If
            If n = 3 Then ENN = HomeDetailSettingsForm.Instance.TextBox129.Text
            If n = 4 Then ENN = HomeDetailSettingsForm.Instance.TextBox94.Text
            If n = 5 Then ENN = HomeDetailSettingsForm.Instance.TextBox125.Text
            If n = 6 Then ENN = HomeDetailSettingsForm.Instance.TextBox128.Text
            If n = 7 Then ENN = HomeDetailSettingsForm.Instance.TextBox91.Text

            Dim MOJIRT1(12) As Object
            MOJIRT1(0) = PX1 + w_DWIDTH
            MOJIRT1(1) = PY1 + w_DWIDTH
            MOJIRT1(2) = PZ1
            MOJIRT1(3) = ENN
            MOJIRT1(8) = 0
            図設計図.Instance.枠文字(MOJIRT1)

            '歯形修正の処理
            If n = 1 Then
                ' The caption names the profile type from RadioButton23 or RadioButton26 on
                ' HomeDetailSettings2Form. These are the same buttons that choose which
                ' tooth-profile table is drawn at the end. It uses the same half-height
                ' offset, PY1 + 15, as the crowning caption.
                Dim MOJIRT2(12) As Object
                ' The caption's x is the value cell's PX1 + 4, the same as the name written above
                ' it, so both lines start in the same column.
                MOJIRT2(0) = PX1 + w_DWIDTH
                MOJIRT2(1) = PY1 + w_DWIDTH + w_HEIGHT / 2 - w_DWIDTH
                MOJIRT2(2) = PZ1
                ' If both RadioButton23 and RadioButton26 are checked, the later test wins and the
                ' caption reads (円弧歯形修正). If neither is checked, slot 3 stays Nothing and 枠文字
                ' receives Nothing as its text.
                If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then
                    MOJIRT2(3) = "  (直線歯形修正)"
                End If
                If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then
                    MOJIRT2(3) = "  (円弧歯形修正)"
                End If

                MOJIRT2(8) = 0
                図設計図.Instance.枠文字(MOJIRT2)
            End If

        Next n


        図設計図.Instance.RadioButton41.Checked = True

        'ここは平歯車

        For n = 1 To 16
            ' Gear data table, measured from the picture's size W by H. The right edge is at W
            ' - 240 (w_WIDTH7 = 220 in from the frame). Labels are 120 wide, from W - 440 to W
            ' - 320, and values are 80 wide, from W - 320 to W - 240. The header spans both
            ' columns from H - 720 to H - 690. Row n then starts at H - 690 + 20 × (n - 2), so
            ' row 16 ends at H - 390. Unlike the title blocks, rows here grow downward.
            w_PLUS = 0

            ' w_PLUS is 1 for the header row of each table and 0 for its data rows. Slot 19 of
            ' every edge array passes it on.
            If n = 1 Then
                w_PLUS = 1
            End If

            ' Every width is reset at the top of each pass. The title block values (100, 200, 30)
            ' from the previous loop therefore never carry into this table.
            w_WIDTH1 = 120
            w_WIDTH2 = 80
            w_WIDTH7 = 220
            ' Here w_HEIGHT is the distance from the frame's bottom edge up to the table's top,
            ' not a row height. With H = 850 the header starts at y 850 − 20 − 700 = 130.
            w_HEIGHT = 700
            w_WIDTH4 = 30
            w_WIDTH5 = 20
            w_DWIDTH = 4

            If n = 1 Then
                ' The header spans both columns. With W = 1200 it runs from x 760 to 960 and from
                ' y 130 to 160.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                ' w_WIDTH4 = 30 is the header depth. Data rows start at H − 690 and step down by
                ' w_WIDTH5 = 20.
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0
            ElseIf n = 4 Or n = 5 Or n = 6 Then
                ' Rows 4 to 6 start their label cell 60 to the right. This leaves a 60-wide
                ' strip at W - 440 that the three rows share as one merged cell, labelled
                ' 基準ラック.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 / 2 - w_WIDTH2 - w_WIDTH7
                ' w_WIDTH1 / 2 = 60 is the strip width. PX1 = W − 20 − 60 − 80 − 220 = W − 380, so
                ' the label cell itself is 60 wide.
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 / 2 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            ElseIf n = 13 Then '13またぎ歯厚
                ' Rows 13 and 14 keep a 40-wide strip at W - 440, shared as the merged 歯厚
                ' cell. Row 13 is 24 high (H - 470 to H - 446) and row 14 is 16 high (H - 446
                ' to H - 430). Between them they still fill the 40 of two ordinary rows, so
                ' row 15 starts on the usual grid at H - 430.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - (w_WIDTH1 * 2 / 3) - w_WIDTH2 - w_WIDTH7
                ' w_WIDTH1 × 2 / 3 = 80 gives a label cell from W − 400 to W − 320. That leaves
                ' the 40-wide strip at W − 440.
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - (w_WIDTH1 * 2 / 3) - w_WIDTH2 - w_WIDTH7
                ' w_WIDTH5 / 5 = 4 is the depth moved from row 14 into row 13, which makes row 13
                ' 24 high.
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1) + w_WIDTH5 / 5
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1) + w_WIDTH5 / 5
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            ElseIf n = 14 Then 'またぎ歯数
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - (w_WIDTH1 * 2 / 3) - w_WIDTH2 - w_WIDTH7
                ' Row 14 starts where row 13 ends, at H − 690 + 240 + 4 = H − 446, and it still
                ' ends at the usual H − 430.
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2) + w_WIDTH5 / 5
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - (w_WIDTH1 * 2 / 3) - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2) + w_WIDTH5 / 5
                PZ4 = 0
            Else
                ' All other rows, including 2 and 3, use the full 120-wide label cell from W -
                ' 440.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                ' For n = 10: PY1 = H − 20 − 700 + 30 + 160 = H − 530 and PY2 = H − 510.
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            End If

            ' The label-cell edges in this table go out with 5 in slot 7. That is the value used
            ' by the title blocks' value cells, not the 0 used by their label cells.
            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If

                Dim HSA5(30) As Double
                HSA5(0) = LX1
                HSA5(1) = LY1
                HSA5(2) = LZ1
                HSA5(3) = LX2
                HSA5(4) = LY2
                HSA5(5) = LZ2
                HSA5(7) = 5
                HSA5(8) = 1
                HSA5(19) = w_PLUS
                図設計図.Instance.枠線(HSA5)
                'または歯数・またぎ歯厚の場合に補助線を書く
                If n = 4 Or n = 5 Or n = 6 Or n = 13 Or n = 14 Then
                    ' Only the m = 1 pass moves this line, out to the strip's outer left edge
                    ' at PX1 - 60 or PX1 - 40. On passes 2 to 4 the L values still hold the
                    ' edge just drawn, so HSA6 traces it again. The strip gets no horizontal
                    ' lines of its own. The full-width bottom edge of the row above and top
                    ' edge of the row below close it, so it reads as one merged cell.
                    If m = 1 Then
                        LX1 = PX1 - w_WIDTH1 / 2
                        LY1 = PY1
                        LZ1 = PZ1
                        LX2 = PX2 - w_WIDTH1 / 2
                        LY2 = PY2
                        LZ2 = PZ2
                        If n = 13 Or n = 14 Then
                            LX1 = PX1 - w_WIDTH1 / 3
                            LY1 = PY1
                            LZ1 = PZ1
                            LX2 = PX2 - w_WIDTH1 / 3
                            LY2 = PY2
                            LZ2 = PZ2
                        End If
                    End If
                    Dim HSA6(30) As Double
                    HSA6(0) = LX1
                    HSA6(1) = LY1
                    HSA6(2) = LZ1
                    HSA6(3) = LX2
                    HSA6(4) = LY2
                    HSA6(5) = LZ2
                    HSA6(7) = 5
                    HSA6(8) = 1
                    HSA6(19) = w_PLUS
                    図設計図.Instance.枠線(HSA6)
                End If
            Next m

            ' TextBox4 decides the header. Exactly 0 gives 平歯車, and any other number, negative
            ' included, gives はすば歯車. The same value is printed again in row 8.
            If n = 1 Then
                ' 正逆 is compared as a Double, so 0, 0.0 and −0 all give 平歯車, while 0.0001 gives
                ' はすば歯車.
                If 正逆 = 0 Then
                    ENN = "平歯車"
                Else
                    ENN = "はすば歯車"
                End If

            End If
            If n = 2 Then ENN = "歯車歯形"
            If n = 3 Then ENN = "歯形基準面"
            If n = 4 Then ENN = "歯形"
            If n = 5 Then ENN = "モジュール"
            If n = 6 Then ENN = "圧力角"
            ' The label 歯数 ends in a space, and the space is written with the text.
            If n = 7 Then ENN = "歯数 "
            If n = 8 Then ENN = "ねじれ角"
            If n = 9 Then ENN = "ねじれ方向"
            If n = 10 Then ENN = "基準ピッチ円直径"
            If n = 11 Then ENN = "転位量"
            If n = 12 Then ENN = "全歯たけ"
            If n = 13 Then ENN = "またぎ歯厚"
            If n = 14 Then ENN = "またぎ歯数"
            If n = 15 Then ENN = "仕上げ方法"

            ' The row label carries the standard's name, and the value printed beside it is 級
            ' from TextBox3.
            If n = 16 Then ENN = "精度－JIS B 1702 級"

            ' Labels are written at the cell just traced. For rows 4 to 6 and 13 to 14 that is the
            ' narrowed cell, so their text starts 4 in from W − 380 or W − 400, clear of the
            ' merged strip.
            Dim MOJIRT(12) As Object
            MOJIRT(0) = PX1 + w_DWIDTH
            MOJIRT(1) = PY1 + w_DWIDTH
            MOJIRT(2) = PZ1
            MOJIRT(3) = ENN
            MOJIRT(8) = 0
            図設計図.Instance.枠文字(MOJIRT)

            '基準ラック
            If n = 4 Then
                Dim MOJIRT2(12) As Object
                ' PX1 - 60 + 4 puts the text inside the shared strip at the level of row 4,
                ' the top of the merged cell.
                MOJIRT2(0) = PX1 + w_DWIDTH - w_WIDTH1 / 2
                ' This text is written only on the n = 4 pass. Rows 5 and 6 add nothing to the
                ' strip, so 基準ラック appears once.
                MOJIRT2(1) = PY1 + w_DWIDTH
                MOJIRT2(2) = PZ1
                MOJIRT2(3) = "基準ラック"
                MOJIRT2(8) = 0
                図設計図.Instance.枠文字(MOJIRT2)
            End If
            'またぎ歯厚の場合に文字を書く
            If n = 13 Then
                Dim MOJIRT3(12) As Object
                ' PX1 - 40 + 4 puts the text inside the 40-wide strip at the level of row 13,
                ' the top of the merged cell.
                MOJIRT3(0) = PX1 + w_DWIDTH - w_WIDTH1 / 3
                MOJIRT3(1) = PY1 + w_DWIDTH
                MOJIRT3(2) = PZ1
                MOJIRT3(3) = "歯厚"
                MOJIRT3(8) = 0
                図設計図.Instance.枠文字(MOJIRT3)
            End If

            ' For the header the corners are left as they are. The second loop traces the
            ' full-width header again, and an empty string is written at its corner.
            If n <> 1 Then
                ' The value cells of rows 13 and 14 take the same 24 and 16 heights as their
                ' labels, so the horizontal lines meet across both columns.
                If n = 13 Then
                    ' Row 13's value cell runs from x W − 320 to W − 240 and from y H − 470 to H −
                    ' 446, level with its label cell.
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1) + w_WIDTH5 / 5
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1) + w_WIDTH5 / 5
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ4 = 0
                ElseIf n = 14 Then
                    ' Row 14's value cell mirrors its label cell: H − 446 to H − 430, 16 high.
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2) + w_WIDTH5 / 5
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2) + w_WIDTH5 / 5
                    PZ4 = 0
                Else
                    ' Ordinary value cells take the same y range as their labels in the 80-wide
                    ' column from W − 320 to W − 240. Row 10, for example, spans H − 530 to H −
                    ' 510.
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ4 = 0
                End If
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If


                Dim HSA4(30) As Double
                HSA4(0) = LX1
                HSA4(1) = LY1
                HSA4(2) = LZ1
                HSA4(3) = LX2
                HSA4(4) = LY2
                HSA4(5) = LZ2
                HSA4(7) = 5
                HSA4(8) = 1
                HSA4(19) = w_PLUS
                図設計図.Instance.枠線(HSA4)
            Next m
            '2段目の処理
            If n = 1 Then ENN = ""
            ' Rows 2 to 4 print fixed text; only rows 5 to 16 print entered values.
            If n = 2 Then ENN = "転位"
            If n = 3 Then ENN = "歯直角"
            If n = 4 Then ENN = "並歯"

            ' Values are paired with rows by index, not by name. Row 5 (モジュール) prints x56 from
            ' TextBox18, row 7 prints 歯数ged from TextBox58, and row 8 (ねじれ角) prints 正逆 from
            ' TextBox4. Row 13 prints 全歯た from TextBox7, and row 14 prints 基礎円 from TextBox30.
            ' A label moved in the list above needs its value line moved with it. Doubles
            ' become text through the default conversion, so 2.0 prints as 2 and no fixed
            ' number of decimals is kept.
            If n = 5 Then ENN = x56
            If n = 6 Then ENN = α
            If n = 7 Then ENN = 歯数ged
            If n = 8 Then ENN = 正逆
            ' ねじ is a String, so TextBox19 appears exactly as typed.
            If n = 9 Then ENN = ねじ
            If n = 10 Then ENN = ﾋﾟｯﾁ円
            If n = 11 Then ENN = BK
            If n = 12 Then ENN = 転位係数
            If n = 13 Then ENN = 全歯た
            If n = 14 Then ENN = 基礎円
            If n = 15 Then ENN = 材質
            ' 級 is the last value. The table's bottom edge at H − 390 comes from row 16's PY2.
            If n = 16 Then ENN = 級
            ' Value text is anchored 4 in from the value cell's corner. For W = 1200 that is x 884
            ' in the gear data table.
            Dim MOJIRT1(12) As Object
            MOJIRT1(0) = PX1 + w_DWIDTH
            MOJIRT1(1) = PY1 + w_DWIDTH
            MOJIRT1(2) = PZ1
            MOJIRT1(3) = ENN
            MOJIRT1(8) = 0
            図設計図.Instance.枠文字(MOJIRT1)

            'またぎ歯厚の際に(m)
            If n = 13 Then
                ' Row 13's value cell holds two more numbers at PX1 + 48, in the right half of
                ' the 80-wide column. 歯数δ goes at the top, and 基準ｾﾝﾀｰ goes 10 lower, still
                ' inside the 24-high row.
                Dim MOJIRT4(12) As Object
                MOJIRT4(0) = PX1 + w_DWIDTH + w_WIDTH2 / 2 + 4
                MOJIRT4(1) = PY1 + w_DWIDTH
                MOJIRT4(2) = PZ1
                MOJIRT4(3) = 歯数δ
                MOJIRT4(8) = 0
                図設計図.Instance.枠文字(MOJIRT4)

                Dim MOJIRT5(12) As Object
                MOJIRT5(0) = PX1 + w_DWIDTH + w_WIDTH2 / 2 + 4
                MOJIRT5(1) = PY1 + w_DWIDTH + w_WIDTH5 / 2
                MOJIRT5(2) = PZ1
                MOJIRT5(3) = 基準ｾﾝﾀｰ
                MOJIRT5(8) = 0
                図設計図.Instance.枠文字(MOJIRT5)
            End If

        Next n


        'ここは中心距離
        For n = 1 To 10
            ' Mating gear table. With w_WIDTH7 = 10 it spans W - 230 to W - 30, with labels up
            ' to W - 110, 10 to the right of the gear data table. It starts at the same H -
            ' 720, and its ten rows end at H - 510.
            w_PLUS = 0

            ' The mating gear table uses the gear data table's w_HEIGHT of 700. Both headers start
            ' at the same height, and row n of each table lies on the same y range.
            If n = 1 Then
                w_PLUS = 1
            End If

            ' The column widths repeat the gear data table's 120 and 80. Only w_WIDTH7 changes,
            ' from 220 to 10, which moves the table 210 to the right.
            w_WIDTH1 = 120
            w_WIDTH2 = 80
            w_WIDTH7 = 10
            w_HEIGHT = 700
            w_WIDTH4 = 30
            w_WIDTH5 = 20
            w_DWIDTH = 4

            If n = 1 Then
                ' With W = 1200 the header spans x 970 to 1170, which is 10 to the right of the
                ' gear data table's right edge at 960.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0
            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If

                Dim HSA5(30) As Double
                HSA5(0) = LX1
                HSA5(1) = LY1
                HSA5(2) = LZ1
                HSA5(3) = LX2
                HSA5(4) = LY2
                HSA5(5) = LZ2
                HSA5(7) = 5
                HSA5(8) = 1
                HSA5(19) = w_PLUS
                図設計図.Instance.枠線(HSA5)
            Next m

            ' Row 1 is the header, and rows 9 and 10 stay blank. Row 10 has no label
            ' assignment and writes ENN as the previous pass left it, which is empty.
            If n = 1 Then ENN = "※備考 "
            If n = 2 Then ENN = "相手歯車転位量 "
            If n = 3 Then ENN = "相手歯車歯数"
            If n = 4 Then ENN = "中心距離"
            If n = 5 Then ENN = "基礎円直径"
            If n = 6 Then ENN = "バックラッシュ"
            If n = 7 Then ENN = "歯形修正"
            If n = 8 Then ENN = "クラウニング"
            ' Row 9 gets an empty label, so it stays a bordered blank row.
            If n = 9 Then ENN = ""

            ' Labels here start 4 in from W − 230, for example at x 974 for W = 1200.
            Dim MOJIRT(12) As Object
            MOJIRT(0) = PX1 + w_DWIDTH
            MOJIRT(1) = PY1 + w_DWIDTH
            MOJIRT(2) = PZ1
            MOJIRT(3) = ENN
            MOJIRT(8) = 0
            図設計図.Instance.枠文字(MOJIRT)
            ' Value cells run from W - 110 to W - 30, 80 wide, on the same rows as the labels.
            If n <> 1 Then
                ' With W = 1200 the value column runs from x 1090 to 1170.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            End If

            For m = 1 To 4
                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If


                Dim HSA4(30) As Double
                HSA4(0) = LX1
                HSA4(1) = LY1
                HSA4(2) = LZ1
                HSA4(3) = LX2
                HSA4(4) = LY2
                HSA4(5) = LZ2
                HSA4(7) = 5
                HSA4(8) = 1
                HSA4(19) = w_PLUS
                図設計図.Instance.枠線(HSA4)

            Next m

            '2段目の処理
            If n = 1 Then ENN = ""
            ' As in the gear table, values go by row index. Row 2 (相手歯車転位量) prints BK2 from
            ' TextBox11, row 3 (相手歯車歯数) prints ねじれ from TextBox1, and row 4 prints 中心 from
            ' TextBox24.
            If n = 2 Then ENN = BK2
            If n = 3 Then ENN = ねじれ

            If n = 4 Then ENN = 中心
            ' TextBox14 already holds the base circle diameter (2 × Wrb), which is printed as it is.
            If n = 5 Then ENN = D
            If n = 6 Then ENN = B
            If n = 7 Then ENN = ""
            ' With neither RadioButton51 nor RadioButton54 checked, the row stays empty
            ' because of the reset on the line above.
            If n = 7 Then
                ' The two tests are independent. With both buttons checked, the later one wins and
                ' 有 is written.
                If HomeDetailSettingsForm.Instance.RadioButton51.Checked = True Then
                    ENN = "無"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton54.Checked = True Then
                    ENN = "有"
                End If
            End If
            ' Row 8 follows RadioButton60 and RadioButton59, the same pair that decides whether
            ' the second title block's number gets a sheet suffix.
            If n = 8 Then
                If HomeDetailSettingsForm.Instance.RadioButton60.Checked = True Then
                    ENN = "無"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton59.Checked = True Then
                    ENN = "有"
                End If
            End If
            If n = 9 Then ENN = ""
            If n = 10 Then ENN = ""

            ' For the header, n = 1, the corners were not recomputed. This call writes the empty
            ' string at the header's own top-left corner.
            Dim MOJIRT1(12) As Object
            MOJIRT1(0) = PX1 + w_DWIDTH
            MOJIRT1(1) = PY1 + w_DWIDTH
            MOJIRT1(2) = PZ1
            MOJIRT1(3) = ENN
            MOJIRT1(8) = 0
            図設計図.Instance.枠文字(MOJIRT1)

        Next n

        '材質
        For n = 1 To 4
            ' Material table, in the same columns as the mating gear table. The header runs
            ' from H - 490 to H - 460 and rows 2 to 4 go down to H - 400, 20 below the mating
            ' gear table. Row 4 is left blank.
            w_PLUS = 0

            ' The material table reuses the mating table's columns. Only w_HEIGHT changes, to 470.
            If n = 1 Then
                w_PLUS = 1
            End If

            w_WIDTH1 = 120
            w_WIDTH2 = 80
            w_WIDTH7 = 10
            ' With H = 850, w_HEIGHT = 470 puts the header at y 360 to 390 and row 4 at y 430 to
            ' 450.
            w_HEIGHT = 470
            w_WIDTH4 = 30
            w_WIDTH5 = 20
            w_DWIDTH = 4

            If n = 1 Then
                ' With W = 1200 the header spans x 970 to 1170, directly under the mating gear
                ' table.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0
            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If

                Dim HSA5(30) As Double
                HSA5(0) = LX1
                HSA5(1) = LY1
                HSA5(2) = LZ1
                HSA5(3) = LX2
                HSA5(4) = LY2
                HSA5(5) = LZ2
                HSA5(7) = 5
                HSA5(8) = 1
                HSA5(19) = w_PLUS
                図設計図.Instance.枠線(HSA5)
            Next m

            ' The header and row 2 both read 材質. The header's trailing space is the only
            ' difference in the text.
            If n = 1 Then ENN = "材質 "
            If n = 2 Then ENN = "材質"
            If n = 3 Then ENN = "処理"

            If n = 4 Then ENN = ""

            Dim MOJIRT(12) As Object
            MOJIRT(0) = PX1 + w_DWIDTH
            MOJIRT(1) = PY1 + w_DWIDTH
            MOJIRT(2) = PZ1
            MOJIRT(3) = ENN
            MOJIRT(8) = 0
            図設計図.Instance.枠文字(MOJIRT)
            ' For the header, n = 1, these corners are skipped. The second loop traces the header
            ' again, and the empty value text lands at its corner.
            If n <> 1 Then
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            End If

            For m = 1 To 4
                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If


                Dim HSA4(30) As Double
                HSA4(0) = LX1
                HSA4(1) = LY1
                HSA4(2) = LZ1
                HSA4(3) = LX2
                HSA4(4) = LY2
                HSA4(5) = LZ2
                HSA4(7) = 5
                HSA4(8) = 1
                HSA4(19) = w_PLUS
                図設計図.Instance.枠線(HSA4)
            Next m

            '2段目の処理
            If n = 1 Then ENN = ""
            ' Row 2 (材質) prints TextBox17 and row 3 (処理) prints TextBox16, read straight from
            ' the form.
            If n = 2 Then ENN = HomeDetailSettingsForm.Instance.TextBox17.Text
            If n = 3 Then ENN = HomeDetailSettingsForm.Instance.TextBox16.Text

            ' Row 4 writes an empty value to match its empty label.
            If n = 4 Then ENN = ""

            Dim MOJIRT1(12) As Object
            MOJIRT1(0) = PX1 + w_DWIDTH
            MOJIRT1(1) = PY1 + w_DWIDTH
            MOJIRT1(2) = PZ1
            MOJIRT1(3) = ENN
            MOJIRT1(8) = 0
            図設計図.Instance.枠文字(MOJIRT1)

        Next n

        'ここは注記
        For n = 1 To 1
            ' Notes box: a single 410 by 80 box from W - 440 to W - 30 and from H - 370 to H -
            ' 290. That is 20 below the gear data table and clear of the title blocks, whose
            ' top is at H - 170. w_PLUS is 0 here, unlike the table headers.
            w_PLUS = 0

            If n = 1 Then
                w_PLUS = 0
            End If

            ' w_WIDTH1 = 410 with w_WIDTH2 = 0 makes a single box with no value column. With W =
            ' 1200 it runs from x 760 to 1170.
            w_WIDTH1 = 410
            w_WIDTH2 = 0
            ' w_WIDTH7 = 10 puts the box's right edge at W − 30, in line with the mating gear and
            ' material tables.
            w_WIDTH7 = 10
            ' w_HEIGHT = 350 with w_WIDTH4 = 80 gives a box from H − 370 to H − 290. With H = 850
            ' that is y 480 to 560.
            w_HEIGHT = 350
            w_WIDTH4 = 80
            w_WIDTH5 = 0
            w_DWIDTH = 4

            ' The loop runs only for n = 1, so this branch computes the box's corners.
            If n = 1 Then
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0
            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If

                Dim HSA5(30) As Double
                HSA5(0) = LX1
                HSA5(1) = LY1
                HSA5(2) = LZ1
                HSA5(3) = LX2
                HSA5(4) = LY2
                HSA5(5) = LZ2
                HSA5(7) = 5
                HSA5(8) = 1
                HSA5(19) = w_PLUS
                図設計図.Instance.枠線(HSA5)
            Next m

            ' The heading 注記 is written at the box's top-left. The three note lines go below it at
            ' the same left offset plus 10.
            If n = 1 Then ENN = "注記 "


            Dim MOJIRT(12) As Object
            MOJIRT(0) = PX1 + w_DWIDTH
            MOJIRT(1) = PY1 + w_DWIDTH
            MOJIRT(2) = PZ1
            MOJIRT(3) = ENN
            MOJIRT(8) = 0
            図設計図.Instance.枠文字(MOJIRT)
            'この下に3行の注記を入れる2014/10/20

            If n = 1 Then ENN = HomeDetailSettingsForm.Instance.TextBox121.Text

            ' The three note lines sit 14 in from the left and 19, 34 and 49 below the box
            ' top, 15 apart, which keeps them inside the 80-high box.
            Dim MOJIRT1(12) As Object
            ' Each note line is written even when its box is empty. An empty TextBox121 sends an
            ' empty string in slot 3.
            MOJIRT1(0) = PX1 + w_DWIDTH + 10
            MOJIRT1(1) = PY1 + w_DWIDTH + 15
            MOJIRT1(2) = PZ1
            MOJIRT1(3) = ENN
            MOJIRT1(8) = 0
            図設計図.Instance.枠文字(MOJIRT1)

            If n = 1 Then ENN = HomeDetailSettingsForm.Instance.TextBox122.Text

            ' The second note line goes at PY1 + 34.
            Dim MOJIRT2(12) As Object
            MOJIRT2(0) = PX1 + w_DWIDTH + 10
            MOJIRT2(1) = PY1 + w_DWIDTH + 15 + 15
            MOJIRT2(2) = PZ1
            MOJIRT2(3) = ENN
            MOJIRT2(8) = 0
            図設計図.Instance.枠文字(MOJIRT2)

            If n = 1 Then ENN = HomeDetailSettingsForm.Instance.TextBox123.Text

            ' The third note line goes at PY1 + 49, which is 31 above the box's bottom edge at PY1
            ' + 80.
            Dim MOJIRT3(12) As Object
            MOJIRT3(0) = PX1 + w_DWIDTH + 10
            MOJIRT3(1) = PY1 + w_DWIDTH + 15 + 15 + 15
            MOJIRT3(2) = PZ1
            MOJIRT3(3) = ENN
            MOJIRT3(8) = 0
            図設計図.Instance.枠文字(MOJIRT3)


        Next n

        図設計図.Instance.RadioButton46.Checked = True
        'ここはクラウニング
        For n = 1 To 4
            ' Crowning table, 240 wide from W - 270 to W - 30. The header runs from H - 740 to
            ' H - 710, and rows 2 to 4 go down to H - 650. It covers part of the same area as
            ' the mating gear table and is drawn while RadioButton46 is checked, as the second
            ' title block was.
            w_PLUS = 0

            If n = 1 Then
                w_PLUS = 1
            End If

            ' Both columns are 120 wide here, unlike the 120 and 80 split of the gear and mating
            ' tables. Values therefore start at W − 150.
            w_WIDTH1 = 120
            w_WIDTH2 = 120
            w_WIDTH7 = 10
            ' With H = 850, w_HEIGHT = 720 puts the header at y 110 to 140, 20 above the gear data
            ' table's header.
            w_HEIGHT = 720
            w_WIDTH4 = 30
            w_WIDTH5 = 20
            w_DWIDTH = 4

            If n = 1 Then
                ' With W = 1200 the header spans x 930 to 1170.
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                PZ4 = 0
            Else
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            End If

            For m = 1 To 4

                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If

                Dim HSA5(30) As Double
                HSA5(0) = LX1
                HSA5(1) = LY1
                HSA5(2) = LZ1
                HSA5(3) = LX2
                HSA5(4) = LY2
                HSA5(5) = LZ2
                HSA5(7) = 5
                HSA5(8) = 1
                HSA5(19) = w_PLUS
                図設計図.Instance.枠線(HSA5)
            Next m

            If n = 1 Then ENN = "クラウニング"
            If n = 2 Then ENN = "クラウニング量　Ｈ①"
            If n = 3 Then ENN = "クラウニング量　Ｈ②"
            ' Row 4 gets an empty label and stays blank.
            If n = 4 Then ENN = ""
            If n = 5 Then ENN = ""
            If n = 6 Then ENN = ""
            If n = 7 Then ENN = " "
            If n = 8 Then ENN = ""
            If n = 9 Then ENN = ""
            If n = 10 Then ENN = ""

            Dim MOJIRT(12) As Object
            MOJIRT(0) = PX1 + w_DWIDTH
            MOJIRT(1) = PY1 + w_DWIDTH
            MOJIRT(2) = PZ1
            MOJIRT(3) = ENN
            MOJIRT(8) = 0
            図設計図.Instance.枠文字(MOJIRT)
            ' Value cells run from W − 150 to W − 30, 120 wide, on the same rows as their labels.
            If n <> 1 Then
                PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ1 = 0
                PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ2 = 0
                PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                PZ3 = 0
                PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                PZ4 = 0
            End If

            For m = 1 To 4
                If m = 1 Then
                    LX1 = PX1
                    LY1 = PY1
                    LZ1 = PZ1
                    LX2 = PX2
                    LY2 = PY2
                    LZ2 = PZ2
                End If
                If m = 2 Then
                    LX1 = PX2
                    LY1 = PY2
                    LZ1 = PZ2
                    LX2 = PX3
                    LY2 = PY3
                    LZ2 = PZ3
                End If
                If m = 3 Then
                    LX1 = PX3
                    LY1 = PY3
                    LZ1 = PZ3
                    LX2 = PX4
                    LY2 = PY4
                    LZ2 = PZ4
                End If
                If m = 4 Then
                    LX1 = PX4
                    LY1 = PY4
                    LZ1 = PZ4
                    LX2 = PX1
                    LY2 = PY1
                    LZ2 = PZ1
                End If


                Dim HSA4(30) As Double
                HSA4(0) = LX1
                HSA4(1) = LY1
                HSA4(2) = LZ1
                HSA4(3) = LX2
                HSA4(4) = LY2
                HSA4(5) = LZ2
                HSA4(7) = 5
                HSA4(8) = 1
                HSA4(19) = w_PLUS
                図設計図.Instance.枠線(HSA4)
            Next m
            '2段目の処理
            If n = 1 Then ENN = ""
            ' Row 2 prints HJ1 from TextBox44, and row 3 prints HJ2 from TextBox38.
            If n = 2 Then ENN = HJ1
            If n = 3 Then ENN = HJ2

            ' Row 4's value is also empty, so the crowning table's last row has borders and no
            ' text.
            If n = 4 Then ENN = ""
            If n = 5 Then ENN = ""
            If n = 6 Then ENN = ""
            If n = 7 Then ENN = ""
            If n = 8 Then ENN = ""
            If n = 9 Then ENN = ""
            If n = 10 Then ENN = ""

            Dim MOJIRT1(12) As Object
            MOJIRT1(0) = PX1 + w_DWIDTH
            MOJIRT1(1) = PY1 + w_DWIDTH
            MOJIRT1(2) = PZ1
            MOJIRT1(3) = ENN
            MOJIRT1(8) = 0
            図設計図.Instance.枠文字(MOJIRT1)

        Next n

        図設計図.Instance.RadioButton41.Checked = True
        'ここは「歯形修正の一番下の処理」
        If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then
            図設計図.Instance.RadioButton45.Checked = True
            ' Straight-profile table, drawn only when RadioButton23 is checked. It has the
            ' same widths and rows as the crowning table, so it lands in the same 240-wide
            ' area, but it is drawn with RadioButton45 checked, like the third title block.
            ' RadioButton41 is checked again after each section, so every section starts from
            ' the same state.
            For n = 1 To 4
                ' This table uses the crowning table's widths and the same w_HEIGHT of 720, so its
                ' corners coincide with the crowning table's corners.
                w_PLUS = 0

                If n = 1 Then
                    w_PLUS = 1
                End If

                ' w_WIDTH2 = 120 again gives a 120-wide value column, matching the crowning table.
                w_WIDTH1 = 120
                w_WIDTH2 = 120
                w_WIDTH7 = 10
                w_HEIGHT = 720
                w_WIDTH4 = 30
                w_WIDTH5 = 20
                w_DWIDTH = 4

                If n = 1 Then
                    ' With W = 1200 and H = 850, the header spans x 930 to 1170 and y 110 to 140,
                    ' the same rectangle as the crowning header.
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                    PZ4 = 0
                Else
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ4 = 0
                End If

                For m = 1 To 4

                    If m = 1 Then
                        LX1 = PX1
                        LY1 = PY1
                        LZ1 = PZ1
                        LX2 = PX2
                        LY2 = PY2
                        LZ2 = PZ2
                    End If
                    If m = 2 Then
                        LX1 = PX2
                        LY1 = PY2
                        LZ1 = PZ2
                        LX2 = PX3
                        LY2 = PY3
                        LZ2 = PZ3
                    End If
                    If m = 3 Then
                        LX1 = PX3
                        LY1 = PY3
                        LZ1 = PZ3
                        LX2 = PX4
                        LY2 = PY4
                        LZ2 = PZ4
                    End If
                    If m = 4 Then
                        LX1 = PX4
                        LY1 = PY4
                        LZ1 = PZ4
                        LX2 = PX1
                        LY2 = PY1
                        LZ2 = PZ1
                    End If

                    Dim HSA5(30) As Double
                    HSA5(0) = LX1
                    HSA5(1) = LY1
                    HSA5(2) = LZ1
                    HSA5(3) = LX2
                    HSA5(4) = LY2
                    HSA5(5) = LZ2
                    HSA5(7) = 5
                    HSA5(8) = 1
                    HSA5(19) = w_PLUS
                    図設計図.Instance.枠線(HSA5)
                Next m

                ' The units are part of the label text itself; the values below are printed as
                ' bare numbers.
                If n = 1 Then ENN = "歯形修正"
                If n = 2 Then ENN = "歯形修正　ｈ①　(mm)"
                If n = 3 Then ENN = "歯形修正　ｈ②　(mm)"
                ' Row 4's label is empty, and the value step assigns nothing for n = 4. ENN
                ' therefore stays empty and the row is blank.
                If n = 4 Then ENN = ""
                If n = 5 Then ENN = ""


                Dim MOJIRT(12) As Object
                MOJIRT(0) = PX1 + w_DWIDTH
                MOJIRT(1) = PY1 + w_DWIDTH
                MOJIRT(2) = PZ1
                MOJIRT(3) = ENN
                MOJIRT(8) = 0
                図設計図.Instance.枠文字(MOJIRT)
                ' Value cells again start at W − 150, in the 120-wide right column.
                If n <> 1 Then
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ4 = 0
                End If

                ' Here the value-cell edges go through HSA6, with the same slot values that HSA4
                ' carries in the other tables.
                For m = 1 To 4
                    If m = 1 Then
                        LX1 = PX1
                        LY1 = PY1
                        LZ1 = PZ1
                        LX2 = PX2
                        LY2 = PY2
                        LZ2 = PZ2
                    End If
                    If m = 2 Then
                        LX1 = PX2
                        LY1 = PY2
                        LZ1 = PZ2
                        LX2 = PX3
                        LY2 = PY3
                        LZ2 = PZ3
                    End If
                    If m = 3 Then
                        LX1 = PX3
                        LY1 = PY3
                        LZ1 = PZ3
                        LX2 = PX4
                        LY2 = PY4
                        LZ2 = PZ4
                    End If
                    If m = 4 Then
                        LX1 = PX4
                        LY1 = PY4
                        LZ1 = PZ4
                        LX2 = PX1
                        LY2 = PY1
                        LZ2 = PZ1
                    End If


                    Dim HSA6(30) As Double
                    HSA6(0) = LX1
                    HSA6(1) = LY1
                    HSA6(2) = LZ1
                    HSA6(3) = LX2
                    HSA6(4) = LY2
                    HSA6(5) = LZ2
                    HSA6(7) = 5
                    HSA6(8) = 1
                    HSA6(19) = w_PLUS
                    図設計図.Instance.枠線(HSA6)
                Next m
                '2段目の処理
                Dim Hel0 As Double
                Dim Hel1 As Double
                Dim Hel2 As Double
                ' TextBox97, 99 and 100 are read on every pass of n without an emptiness
                ' check. An empty or non-numeric entry throws here, after the frame, title
                ' blocks and earlier tables have already been drawn.
                Hel1 = HomeDetailSettingsForm.Instance.TextBox99.Text
                ' Hel1, Hel2 and Hel0 are read again on each of the four passes. The rows of this
                ' table print h1 and h2 instead.
                Hel2 = HomeDetailSettingsForm.Instance.TextBox100.Text
                Hel0 = HomeDetailSettingsForm.Instance.TextBox97.Text

                ' Row 1 writes an empty string at the header's corner, since the header corners
                ' were not replaced.
                If n = 1 Then ENN = ""
                ' h1 from TextBox87 and h2 from TextBox85 fill rows 2 and 3.
                If n = 2 Then ENN = h1
                If n = 3 Then ENN = h2

                Dim MOJIRT6(12) As Object
                MOJIRT6(0) = PX1 + w_DWIDTH
                MOJIRT6(1) = PY1 + w_DWIDTH
                MOJIRT6(2) = PZ1
                MOJIRT6(3) = ENN
                MOJIRT6(8) = 0
                図設計図.Instance.枠文字(MOJIRT6)
            Next n
            図設計図.Instance.RadioButton41.Checked = True
        End If

        '円弧歯形修正

        If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then
            図設計図.Instance.RadioButton45.Checked = True
            ' Arc-profile table, drawn only when RadioButton26 is checked. Its label column is
            ' 160 wide, so it spans W - 310 to W - 30 on the same rows as the straight-profile
            ' table, and the value column stays 120 wide.
            For n = 1 To 4
                w_PLUS = 0

                If n = 1 Then
                    w_PLUS = 1
                End If

                ' w_WIDTH1 = 160 widens the label column. Values still start at W − 150, so only
                ' the label cells move left, to W − 310.
                w_WIDTH1 = 160
                w_WIDTH2 = 120
                w_WIDTH7 = 10
                w_HEIGHT = 720
                w_WIDTH4 = 30
                w_WIDTH5 = 20
                w_DWIDTH = 4

                If n = 1 Then
                    ' With W = 1200 and H = 850, the header runs from x 890 to 1170 and from y 110
                    ' to 140.
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                    PZ4 = 0
                Else
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ4 = 0
                End If

                For m = 1 To 4

                    If m = 1 Then
                        LX1 = PX1
                        LY1 = PY1
                        LZ1 = PZ1
                        LX2 = PX2
                        LY2 = PY2
                        LZ2 = PZ2
                    End If
                    If m = 2 Then
                        LX1 = PX2
                        LY1 = PY2
                        LZ1 = PZ2
                        LX2 = PX3
                        LY2 = PY3
                        LZ2 = PZ3
                    End If
                    If m = 3 Then
                        LX1 = PX3
                        LY1 = PY3
                        LZ1 = PZ3
                        LX2 = PX4
                        LY2 = PY4
                        LZ2 = PZ4
                    End If
                    If m = 4 Then
                        LX1 = PX4
                        LY1 = PY4
                        LZ1 = PZ4
                        LX2 = PX1
                        LY2 = PY1
                        LZ2 = PZ1
                    End If

                    Dim HSA5(30) As Double
                    HSA5(0) = LX1
                    HSA5(1) = LY1
                    HSA5(2) = LZ1
                    HSA5(3) = LX2
                    HSA5(4) = LY2
                    HSA5(5) = LZ2
                    HSA5(7) = 5
                    HSA5(8) = 1
                    HSA5(19) = w_PLUS
                    図設計図.Instance.枠線(HSA5)
                Next m

                ' The header reads 歯形修正, the same text as the straight-profile header. The two
                ' tables differ in their rows, not their titles.
                If n = 1 Then ENN = "歯形修正"
                If n = 2 Then ENN = "歯形修正始点半径　(mm)"
                If n = 3 Then ENN = "基礎円半径　(mm)"
                ' Row 4 has a label here, unlike in the straight-profile table, and it is filled
                ' with Hel0 further down.
                If n = 4 Then ENN = "円弧歯形半径　(mm)"
                If n = 5 Then ENN = ""


                Dim MOJIRT(12) As Object
                MOJIRT(0) = PX1 + w_DWIDTH
                MOJIRT(1) = PY1 + w_DWIDTH
                MOJIRT(2) = PZ1
                MOJIRT(3) = ENN
                MOJIRT(8) = 0
                図設計図.Instance.枠文字(MOJIRT)
                ' The value cells stay 120 wide from W − 150. Only the label cells grow, to 160.
                If n <> 1 Then
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ4 = 0
                End If

                For m = 1 To 4
                    If m = 1 Then
                        LX1 = PX1
                        LY1 = PY1
                        LZ1 = PZ1
                        LX2 = PX2
                        LY2 = PY2
                        LZ2 = PZ2
                    End If
                    If m = 2 Then
                        LX1 = PX2
                        LY1 = PY2
                        LZ1 = PZ2
                        LX2 = PX3
                        LY2 = PY3
                        LZ2 = PZ3
                    End If
                    If m = 3 Then
                        LX1 = PX3
                        LY1 = PY3
                        LZ1 = PZ3
                        LX2 = PX4
                        LY2 = PY4
                        LZ2 = PZ4
                    End If
                    If m = 4 Then
                        LX1 = PX4
                        LY1 = PY4
                        LZ1 = PZ4
                        LX2 = PX1
                        LY2 = PY1
                        LZ2 = PZ1
                    End If


                    Dim HSA6(30) As Double
                    HSA6(0) = LX1
                    HSA6(1) = LY1
                    HSA6(2) = LZ1
                    HSA6(3) = LX2
                    HSA6(4) = LY2
                    HSA6(5) = LZ2
                    HSA6(7) = 5
                    HSA6(8) = 1
                    HSA6(19) = w_PLUS
                    図設計図.Instance.枠線(HSA6)
                Next m
                '2段目の処理
                Dim Hel0 As Double
                ' As in the straight-profile table, the three reads repeat on every pass of n, the
                ' header pass included.
                Dim Hel1 As Double
                Dim Hel2 As Double
                ' These are the same unchecked reads as in the straight-profile table. An
                ' empty or non-numeric entry in TextBox97, 99 or 100 throws here, with most of
                ' the sheet already drawn.
                Hel1 = HomeDetailSettingsForm.Instance.TextBox99.Text
                Hel2 = HomeDetailSettingsForm.Instance.TextBox100.Text
                Hel0 = HomeDetailSettingsForm.Instance.TextBox97.Text

                If n = 1 Then ENN = ""
                ' Row 2 prints TextBox99, row 3 prints TextBox100 and row 4 prints TextBox97,
                ' in the order of the labels above.
                If n = 2 Then ENN = Hel1
                If n = 3 Then ENN = Hel2
                If n = 4 Then ENN = Hel0

                Dim MOJIRT6(12) As Object
                MOJIRT6(0) = PX1 + w_DWIDTH
                MOJIRT6(1) = PY1 + w_DWIDTH
                MOJIRT6(2) = PZ1
                MOJIRT6(3) = ENN
                MOJIRT6(8) = 0
                図設計図.Instance.枠文字(MOJIRT6)
            Next n
            図設計図.Instance.RadioButton41.Checked = True
        End If


        ' A second table is drawn when RadioButton26 is checked. It uses the arc table's columns,
        ' with w_HEIGHT = 400 placing it further down the sheet.
        If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then
            図設計図.Instance.RadioButton45.Checked = True
            ' Both RadioButton26 sections run one after the other. Each checks RadioButton45 first
            ' and RadioButton41 afterwards.
            For n = 1 To 4
                w_PLUS = 0

                If n = 1 Then
                    w_PLUS = 1
                End If

                w_WIDTH1 = 160
                w_WIDTH2 = 120
                w_WIDTH7 = 10
                ' With H = 850, w_HEIGHT = 400 puts the header at y 430 to 460 and row 4 at y 500
                ' to 520.
                w_HEIGHT = 400
                w_WIDTH4 = 30
                w_WIDTH5 = 20
                w_DWIDTH = 4

                If n = 1 Then
                    ' With W = 1200 the header spans x 890 to 1170.
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT
                    PZ4 = 0
                Else
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ4 = 0
                End If

                For m = 1 To 4

                    If m = 1 Then
                        LX1 = PX1
                        LY1 = PY1
                        LZ1 = PZ1
                        LX2 = PX2
                        LY2 = PY2
                        LZ2 = PZ2
                    End If
                    If m = 2 Then
                        LX1 = PX2
                        LY1 = PY2
                        LZ1 = PZ2
                        LX2 = PX3
                        LY2 = PY3
                        LZ2 = PZ3
                    End If
                    If m = 3 Then
                        LX1 = PX3
                        LY1 = PY3
                        LZ1 = PZ3
                        LX2 = PX4
                        LY2 = PY4
                        LZ2 = PZ4
                    End If
                    If m = 4 Then
                        LX1 = PX4
                        LY1 = PY4
                        LZ1 = PZ4
                        LX2 = PX1
                        LY2 = PY1
                        LZ2 = PZ1
                    End If

                    Dim HSA5(30) As Double
                    HSA5(0) = LX1
                    HSA5(1) = LY1
                    HSA5(2) = LZ1
                    HSA5(3) = LX2
                    HSA5(4) = LY2
                    HSA5(5) = LZ2
                    HSA5(7) = 5
                    HSA5(8) = 1
                    HSA5(19) = w_PLUS
                    図設計図.Instance.枠線(HSA5)
                Next m

                If n = 1 Then ENN = "歯形修正 　データ"
                ' Row 2's value is printed as typed text, because i1 is a String. Rows 3 and 4
                ' print Doubles.
                If n = 2 Then ENN = "歯形修正データ番号"
                If n = 3 Then ENN = "歯形修正始点　Ｘic　(mm)"
                If n = 4 Then ENN = "歯形修正始点  Ｙic　(mm)"
                If n = 5 Then ENN = ""

                Dim MOJIRT(12) As Object
                MOJIRT(0) = PX1 + w_DWIDTH
                MOJIRT(1) = PY1 + w_DWIDTH
                MOJIRT(2) = PZ1
                MOJIRT(3) = ENN
                MOJIRT(8) = 0
                図設計図.Instance.枠文字(MOJIRT)

                If n <> 1 Then
                    PX1 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY1 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ1 = 0
                    PX2 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH2 - w_WIDTH7
                    PY2 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ2 = 0
                    PX3 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY3 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 1)
                    PZ3 = 0
                    PX4 = 図設計図.Instance.PictureBox37.Width - WdStart1 - w_WIDTH7
                    PY4 = 図設計図.Instance.PictureBox37.Height - WdStart1 - w_HEIGHT + w_WIDTH4 + w_WIDTH5 * (n - 2)
                    PZ4 = 0
                End If

                For m = 1 To 4
                    If m = 1 Then
                        LX1 = PX1
                        LY1 = PY1
                        LZ1 = PZ1
                        LX2 = PX2
                        LY2 = PY2
                        LZ2 = PZ2
                    End If
                    If m = 2 Then
                        LX1 = PX2
                        LY1 = PY2
                        LZ1 = PZ2
                        LX2 = PX3
                        LY2 = PY3
                        LZ2 = PZ3
                    End If
                    If m = 3 Then
                        LX1 = PX3
                        LY1 = PY3
                        LZ1 = PZ3
                        LX2 = PX4
                        LY2 = PY4
                        LZ2 = PZ4
                    End If
                    If m = 4 Then
                        LX1 = PX4
                        LY1 = PY4
                        LZ1 = PZ4
                        LX2 = PX1
                        LY2 = PY1
                        LZ2 = PZ1
                    End If

                    Dim HSA6(30) As Double
                    HSA6(0) = LX1
                    HSA6(1) = LY1
                    HSA6(2) = LZ1
                    HSA6(3) = LX2
                    HSA6(4) = LY2
                    HSA6(5) = LZ2
                    HSA6(7) = 5
                    HSA6(8) = 1
                    HSA6(19) = w_PLUS
                    図設計図.Instance.枠線(HSA6)
                Next m
                '2段目の処理
                Dim i1 As String
                ' All five boxes are converted on every pass of n. TextBox102, 101, 98 and 96 must
                ' hold numbers, or the conversion throws with the rest of the sheet already drawn.
                Dim ik As Double
                Dim ir As Double
                Dim id As Double
                Dim ib As Double
                i1 = HomeDetailSettingsForm.Instance.TextBox103.Text
                ik = HomeDetailSettingsForm.Instance.TextBox102.Text
                ir = HomeDetailSettingsForm.Instance.TextBox101.Text
                id = HomeDetailSettingsForm.Instance.TextBox98.Text
                ib = HomeDetailSettingsForm.Instance.TextBox96.Text

                ' Rows 2 to 4 show i1 from TextBox103, ik from TextBox102 and ir from TextBox101.
                If n = 1 Then ENN = ""
                ' Because i1 is kept as text, a data number such as 01 keeps its leading zero.
                If n = 2 Then ENN = i1
                If n = 3 Then ENN = ik
                If n = 4 Then ENN = ir

                ' With n = 4 as the last row, ir's text fills the bottom row, and the table ends
                ' at H − 330.
                Dim MOJIRT6(12) As Object
                MOJIRT6(0) = PX1 + w_DWIDTH
                MOJIRT6(1) = PY1 + w_DWIDTH
                MOJIRT6(2) = PZ1
                MOJIRT6(3) = ENN
                MOJIRT6(8) = 0
                図設計図.Instance.枠文字(MOJIRT6)
            Next n
            図設計図.Instance.RadioButton41.Checked = True
        End If
    End Sub
End Class
