' Fills the help text box and picture box of the shared Instance form with the explanation of the
' detailed settings: figure centre and magnification. Default text and image are written first. If
' either of two radio buttons on MDIParent1 is checked, both are then replaced by an alternate
' version.
Option Strict On   '厳格な型チェックを行う
Option Explicit On   '宣言していない変数をエラーとする


Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the default explanation and image unconditionally. The later If block overwrites
    ''' both, so whichever branch runs last decides what the user sees.
    ''' </summary>
    Private Sub ButtonA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA2.Click

        Dim exeAppPath As String
        Dim objImg0 As Image

        Dim strFilePath1 As String
        Dim objImg1 As Image

        ' Plain assignment rather than &= clears whatever text an earlier help button left, so
        ' each click starts from a single blank line.
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf & "　　　　◆　詳細設定　"
        Instance.TextBox3.Text &= vbCrLf & " -----------------------------------------"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－図センター－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】画面センターに位置する点を，歯車１の歯車中心すなわち静止座"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　標（Ｘ，Ｙ，Ｚ）の原点Ｏ1にするか，設計基準点Ｐにするか選択し"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－倍率－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図のイニシャルの倍率は，対象の大きさにかかわらず図の中に収"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　まるように，できるだけ最適化を図って設定しています．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図の倍率はこのイニシャルの倍率に対する倍率です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】これは他の図も同様です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox3.Text &= vbCrLf

        ' The image path is the executable folder from GetExeAppPath plus a fixed relative path.
        ' Image.FromFile throws if that file is absent, so the handler stops before anything is
        ' displayed.
        exeAppPath = GetExeAppPath() & "\System\画像\解析図\詳細設定.png"
        objImg0 = Image.FromFile(exeAppPath)
        SetPictureImage(Instance.PictureBox3, objImg0)

        ' Or evaluates both radio buttons without short-circuiting. Either one being checked
        ' selects the alternate help.
        If MDIParent1.RadioButton8.Checked Or MDIParent1.RadioButton7.Checked Then
            ' Assigning again discards the default text built above rather than appending to it.
            Instance.TextBox3.Text = vbCrLf

            Instance.TextBox3.Text &= vbCrLf & "　【詳細設定】"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】解析図Ｓの画面センターを除き各図共通です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－図センター－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】画面センターに位置する点を，歯車１の歯車中心すなわち静止座"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　標（Ｘ，Ｙ，Ｚ）の原点Ｏ1にするか，設計基準点Ｐにするか選択し"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　ます．"
            Instance.TextBox3.Text &= vbCrLf
            ' Unlike the default text, this version states that the centre of figure S is fixed at
            ' point P and drops the remark that other figures behave the same.
            Instance.TextBox3.Text &= vbCrLf & "　　　【★】解析図Ｓの画面センターは設計基準点Ｐで固定です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　－倍率－"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】図の倍率を指定します．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】図のイニシャルの倍率は，対象の大きさにかかわらず図の中に収"
            Instance.TextBox3.Text &= vbCrLf & "　　　　　　　まるように，できるだけ最適化を図って設定しています．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】図の倍率はこのイニシャルの倍率に対する倍率です．"
            Instance.TextBox3.Text &= vbCrLf
            Instance.TextBox3.Text &= vbCrLf & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
            Instance.TextBox3.Text &= vbCrLf

            ' Replaces the default image in the same picture box with the alternate picture.
            strFilePath1 = GetExeAppPath() & "\System\画像\解析図\詳細設定　歯形修正.png"
            objImg1 = Image.FromFile(strFilePath1)
            SetPictureImage(Instance.PictureBox3, objImg1)

        End If

    End Sub

#Region "ER図A1A2ラジオボタン"

#End Region
End Class
