' Two click handlers each fill a help page on the form held in Instance: one page explains
' compound tooth-profile modification, the other relates helix direction to the left and right
' flanks. Each handler first rebuilds the whole text of a text box from fixed Japanese lines, then
' loads a PNG from a folder under the GetExeAppPath result and passes it to SetPageImage with a
' picture box. Each handler writes to its own text box and picture box, so the two pages stay
' independent.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    Private Sub Button34_Click_1(sender As Object, e As EventArgs) Handles Button34.Click
        '複合修正
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　【複合歯形修正】"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－複合歯形修正－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】歯形および会線は設計基準点を通り歯車１軸に垂直な平面上の歯"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　形および会線を標準とします．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】直線歯形修正と曲線歯形修正を複合した歯形修正を考えます．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】複合歯形では曲線歯形の先を円弧に接する直線で修正します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－修正方法－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】諸元は円弧および直線歯形修正の場合の値を用います．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】ただしイニシャルの直線の角度は仮とします．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】円弧歯形をベースとし，円弧に直線歯形を回転させて接触させ接点"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　の先を直線で修正します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】この修正は自動的に計算され，直線の角度が決定します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】これは，直線修正歯形でインボリュートと直線の間を両曲線に接す"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　る曲線でカットした場合とも考えることができます．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－修正効果－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】曲線歯形修正を大きくとると角あたり回避が容易になるが歯先側の"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　曲がりが大きくなります．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】複合歯形により，この歯先側の過度な曲がりを防ぐことができます．"
        Instance.TextBox7.Text &= vbCrLf


        ' If this PNG is missing, Image.FromFile throws FileNotFoundException before SetPageImage
        ' runs, so the new text is already shown but the picture is not updated.
        Dim path As String = GetExeAppPath() & "\System\画像\歯形修正\複合歯形修正.png"
        Dim img As Image = Image.FromFile(path)
        SetPageImage(Instance.PictureBox8, img)
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        'ねじれと左右歯面
        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－ねじれと左右歯面－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】右図にねじれや左右歯面と修正歯面の関係を示します．"
        ' This last append adds only a line break and indent spaces, with no text.
        Instance.TextBox6.Text &= vbCrLf & "　　　"


        Dim path2 As String = GetExeAppPath() & "\System\画像\歯形修正\ねじれと左右.png"
        Dim img2 As Image = Image.FromFile(path2)
        SetPageImage(Instance.PictureBox7, img2)
    End Sub


End Class
