' Lets the user edit the titles of five tooth-surface video data slots and five 3D data slots.
' Each title is stored as the first field of a Shift_JIS text file under the User folder beside
' the executable. The shared Instance property keeps a single live copy of the form inside the MDI
' parent, and every handler reaches its controls through it. Radio buttons choose which slot a
' save button writes, and the load buttons read all five files of one kind back into their text
' boxes. Saving and loading depend on the same layout, in which the title is field 0 of a
' comma-separated first line.
Imports System.IO
Imports System.Text
Partial Public Class HomeDetailSettingsForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' RadioButton6, 5, 13, 14 and 15 with TextBox1 to TextBox5 serve the video slots.
    ''' RadioButton16, 10, 9, 8 and 7 with TextBox10 down to TextBox6 serve the 3D slots, in the
    ''' order the handlers below map them.
    ''' </summary>
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox

    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Backing field for Instance. It is replaced whenever it is Nothing or the form it held has
    ''' been closed and disposed.
    ''' </summary>
    Private Shared _instance As HomeDetailSettingsForm2


    '同じフォーム時に無限に開かないようにする
    Public Shared ReadOnly Property Instance() As HomeDetailSettingsForm2
        Get
            ' A live form is returned unchanged. A replacement is taken from My.Forms, attached to
            ' MDIParent1 and shown before it is handed back, so callers always receive a visible
            ' form.
            If _instance Is Nothing OrElse _instance.IsDisposed = True Then
                _instance = My.Forms.HomeDetailSettingsForm2
                _instance.MdiParent = MDIParent1
                ' ver is a Single, so the caption becomes "ホーム詳細設定Ⅲ 9" after concatenation.
                Dim ver As Single = 9
                _instance.Text = "ホーム詳細設定Ⅲ " & ver
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property


    ''' <summary>
    ''' Every data path is built from this folder. When there is no entry assembly it returns an
    ''' empty string, so the paths begin with "\User\" and resolve against the root of the current
    ''' drive.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As Reflection.Assembly =
           Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then Return ""
        Return IO.Path.GetDirectoryName(asm.Location)
    End Function


    ''' <summary>
    ''' Shows the shared ホーム form and brings it in front of this one.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        '動画
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim file As String

        ' The five checks run in order and each overwrites file, so if more than one button were
        ' checked the last match would win. RadioButton6 selects slot 1 and RadioButton15 selects
        ' slot 5.
        If Instance.RadioButton6.Checked = True Then
            file = GetExeAppPath() & "\User\歯面動画データ\データ１\タイトル.txt"
        End If
        If Instance.RadioButton5.Checked = True Then
            file = GetExeAppPath() & "\User\歯面動画データ\データ２\タイトル.txt"
        End If
        If Instance.RadioButton13.Checked = True Then
            file = GetExeAppPath() & "\User\歯面動画データ\データ３\タイトル.txt"
        End If
        If Instance.RadioButton14.Checked = True Then
            file = GetExeAppPath() & "\User\歯面動画データ\データ４\タイトル.txt"
        End If
        If Instance.RadioButton15.Checked = True Then
            file = GetExeAppPath() & "\User\歯面動画データ\データ５\タイトル.txt"
        End If

        ' Opening with append set to False truncates the file, so the old title line and
        ' everything after it are discarded.
        Dim colWriter As New StreamWriter(file, False, enc)

        Dim txt As String

        ' The text box is chosen with the same radio order as the path, so TextBox1 to TextBox5
        ' land in slots 1 to 5.
        If Instance.RadioButton6.Checked = True Then
            txt = Instance.TextBox1.Text
        End If
        If Instance.RadioButton5.Checked = True Then
            txt = Instance.TextBox2.Text
        End If
        If Instance.RadioButton13.Checked = True Then
            txt = Instance.TextBox3.Text
        End If
        If Instance.RadioButton14.Checked = True Then
            txt = Instance.TextBox4.Text
        End If
        If Instance.RadioButton15.Checked = True Then
            txt = Instance.TextBox5.Text
        End If

        ' txt plus 49 empty strings makes 50 fields, so the joined line is the title followed by
        ' 49 commas. A title such as "a,b" would come back as "a" when the load button splits the
        ' line.
        Dim strArray() As String = {txt,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", ""}
        Dim str As String = String.Join(",", strArray)

        colWriter.WriteLine(str)
        colWriter.Close()

        ' The file is reopened in append mode only after the first writer is closed, so this line
        ' follows the title line instead of replacing it.
        Dim sw As StreamWriter = New StreamWriter(file, True, enc)

        ' Fifty empty fields give a line of 49 commas, so each save leaves exactly two lines in
        ' the file.
        Dim strArray2() As String = {
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", ""}
        Dim str2 As String = String.Join(",", strArray2)
        sw.WriteLine(str2) '内容
        sw.Close() '開放

    End Sub

    ''' <summary>
    ''' Reads the first line of each of the five video title files in turn and shows field 0 in
    ''' TextBox1 to TextBox5. Each file must exist, and its first line needs at least three
    ''' comma-separated fields. Otherwise the open call or the commaCol(1) or commaCol(2) index
    ''' throws, and the remaining slots stay unread. Files written by Button22 meet this, because
    ''' their first line has 50 fields.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim sr As StreamReader
        Dim file As String
        Dim str As String

        Dim title As String
        Dim field1 As String
        Dim field2 As String

        Dim i As Integer
        For i = 1 To 5
            If (i = 1) Then
                file = GetExeAppPath() & "\User\歯面動画データ\データ１\タイトル.txt"
            End If
            If (i = 2) Then
                file = GetExeAppPath() & "\User\歯面動画データ\データ２\タイトル.txt"
            End If
            If (i = 3) Then
                file = GetExeAppPath() & "\User\歯面動画データ\データ３\タイトル.txt"
            End If
            If (i = 4) Then
                file = GetExeAppPath() & "\User\歯面動画データ\データ４\タイトル.txt"
            End If
            If (i = 5) Then
                file = GetExeAppPath() & "\User\歯面動画データ\データ５\タイトル.txt"
            End If

            ' Reading uses the same Shift_JIS encoding as the save buttons, so Japanese titles
            ' come back unchanged.
            sr = New StreamReader(file, enc)
            str = sr.ReadLine

            ' Split from the Visual Basic runtime returns a one-element array for an empty or
            ' missing line, so such a file fails at commaCol(1).
            Dim commaCol As String() = Split(str, ",") ' 文字列を、コンマで分割
            title = commaCol(0)
            field1 = commaCol(1)
            field2 = commaCol(2)
            sr.Close()

            If (i = 1) Then
                Instance.TextBox1.Text = title
            End If
            If (i = 2) Then
                Instance.TextBox2.Text = title
            End If
            If (i = 3) Then
                Instance.TextBox3.Text = title
            End If
            If (i = 4) Then
                Instance.TextBox4.Text = title
            End If
            If (i = 5) Then
                Instance.TextBox5.Text = title
            End If

        Next


    End Sub

    ''' <summary>
    ''' Follows the same truncate-then-append sequence as Button22, but for the 3D data folder. The
    ''' mapping runs the other way: RadioButton16 with TextBox10 is slot 1, RadioButton10 with
    ''' TextBox9 slot 2, RadioButton9 with TextBox8 slot 3, RadioButton8 with TextBox7 slot 4, and
    ''' RadioButton7 with TextBox6 slot 5.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        '立体データ
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim file As String

        If Instance.RadioButton16.Checked = True Then
            file = GetExeAppPath() & "\User\歯面立体データ\データ１\タイトル.txt"
        End If
        If Instance.RadioButton10.Checked = True Then
            file = GetExeAppPath() & "\User\歯面立体データ\データ２\タイトル.txt"
        End If
        If Instance.RadioButton9.Checked = True Then
            file = GetExeAppPath() & "\User\歯面立体データ\データ３\タイトル.txt"
        End If
        If Instance.RadioButton8.Checked = True Then
            file = GetExeAppPath() & "\User\歯面立体データ\データ４\タイトル.txt"
        End If
        If Instance.RadioButton7.Checked = True Then
            file = GetExeAppPath() & "\User\歯面立体データ\データ５\タイトル.txt"
        End If

        Dim colWriter As New StreamWriter(file, False, enc)

        Dim txt As String

        If Instance.RadioButton16.Checked = True Then
            txt = Instance.TextBox10.Text
        End If
        If Instance.RadioButton10.Checked = True Then
            txt = Instance.TextBox9.Text
        End If
        If Instance.RadioButton9.Checked = True Then
            txt = Instance.TextBox8.Text
        End If
        If Instance.RadioButton8.Checked = True Then
            txt = Instance.TextBox7.Text
        End If
        If Instance.RadioButton7.Checked = True Then
            txt = Instance.TextBox6.Text
        End If

        ' Same 50-field first line as the video save: the title followed by 49 commas.
        Dim strArray() As String = {txt,
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", ""}
        Dim str As String = String.Join(",", strArray)

        colWriter.WriteLine(str)
        colWriter.Close()

        ' The append-mode reopen again adds the second line of 49 commas after the closed first
        ' writer.
        Dim sw As StreamWriter = New StreamWriter(file, True, enc)

        Dim strArray2() As String = {
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", ""}
        Dim str2 As String = String.Join(",", strArray2)
        sw.WriteLine(str2) '内容
        sw.Close() '開放

    End Sub

    ''' <summary>
    ''' Mirror of Button1 for the 3D folder. It fills TextBox10 down to TextBox6 for slots 1 to 5,
    ''' matching Button3, so a saved title reappears in the box it came from. It has the same
    ''' preconditions: every file must exist with at least three fields on its first line.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        '立体から　文字列データ　読み出し
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim sr As StreamReader
        Dim file As String
        Dim str As String

        Dim title As String
        Dim field1 As String
        Dim field2 As String

        Dim i As Integer
        For i = 1 To 5
            If (i = 1) Then
                file = GetExeAppPath() & "\User\歯面立体データ\データ１\タイトル.txt"
            End If
            If (i = 2) Then
                file = GetExeAppPath() & "\User\歯面立体データ\データ２\タイトル.txt"
            End If
            If (i = 3) Then
                file = GetExeAppPath() & "\User\歯面立体データ\データ３\タイトル.txt"
            End If
            If (i = 4) Then
                file = GetExeAppPath() & "\User\歯面立体データ\データ４\タイトル.txt"
            End If
            If (i = 5) Then
                file = GetExeAppPath() & "\User\歯面立体データ\データ５\タイトル.txt"
            End If
            sr = New StreamReader(file, enc)
            str = sr.ReadLine

            Dim commaCol As String() = Split(str, ",") ' 文字列を、コンマで分割
            title = commaCol(0)
            field1 = commaCol(1)
            field2 = commaCol(2)
            sr.Close()

            ' i selects the target box in reverse control order. For example, i = 2 reads データ２ and
            ' writes TextBox9.
            If (i = 1) Then
                Instance.TextBox10.Text = title
            End If
            If (i = 2) Then
                Instance.TextBox9.Text = title
            End If
            If (i = 3) Then
                Instance.TextBox8.Text = title
            End If
            If (i = 4) Then
                Instance.TextBox7.Text = title
            End If
            If (i = 5) Then
                Instance.TextBox6.Text = title
            End If


        Next


    End Sub
    Private Sub Label25_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)

    End Sub

    Private Sub Panel7_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Panel7.Paint

    End Sub

    ''' <summary>
    ''' The Load handler has no body, so titles are read from disk only when Button1 or Button2 is
    ''' clicked.
    ''' </summary>
    Private Sub HandleFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

End Class
