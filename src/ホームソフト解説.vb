' A help window inside the application's MDI parent that shows two explanatory text panels, each
' with a picture loaded from disk. The shared Instance property is the entry point: it fetches the
' default form instance, attaches it to MDIParent1, sets its title and shows it. Showing it raises
' Load, which fills TextBox77 and TextBox2 and loads two images. GetExeAppPath resolves the
' images' base folder. On close the pictures are cleared, and several buttons return to the ホーム
' form.
Imports System.IO
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label

    ''' <summary>
    ''' One cached form per process, shared by every caller of Instance.
    ''' </summary>
    Private Shared _instance As ホームソフト解説
    Public Shared ReadOnly Property Instance() As ホームソフト解説
        Get
            ' A closed non-modal form is disposed, so checking IsDisposed as well as Nothing lets
            ' the window be reopened after the user closes it.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' The default instance is stored in _instance before Show runs. This matters
                ' because Load reads Instance again, and it must get this same form back rather
                ' than enter this branch a second time.
                _instance = My.Forms.ホームソフト解説
                _instance.MdiParent = MDIParent1
                ' Concatenating the Single 2 gives the title "ホームソフト解説 2".
                Dim ver As Single = 2
                _instance.Text = "ホームソフト解説 " & ver
                ' Show raises Load the first time, so the text boxes and pictures are filled
                ' before the getter returns.
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property
    ''' <summary>
    ''' Returns the folder that holds the entry executable, or an empty string when there is no
    ''' managed entry assembly. Callers append a relative path with a leading backslash, so the
    ''' result carries no trailing separator.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim myassembly As System.Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        If myassembly Is Nothing Then Return ""
        Return IO.Path.GetDirectoryName(myassembly.Location)
    End Function
    ''' <summary>
    ''' Builds both help texts by appending one line at a time and loads one picture for each. It
    ''' runs only when the form is first shown, so reopening the form after it was disposed rebuilds
    ''' everything.
    ''' </summary>
    Private Sub ホームソフト解説_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chr(13) & Chr(10) is CRLF, and each later line starts with its own CRLF. After the next
        ' statement, the box therefore begins with one empty line before the first dashed rule.
        Instance.TextBox77.Text = Chr(13) & Chr(10)
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & " -----------------------------------------"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　◆　概要　"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & " -----------------------------------------"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　　　　"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　－対象歯車－　　"
        ' A bare CRLF appended after a line that itself ended without one produces a single blank
        ' spacer line between sections.
        Instance.TextBox77.Text &= Chr(13) & Chr(10)
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【□】対象歯車は，ヘリカルギヤを含む平歯車です．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【□】この歯車は極めて一般的な歯車です．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10)
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　－解析ソフト－"
        Instance.TextBox77.Text &= Chr(13) & Chr(10)
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【□】平歯車解析ソフトは，平歯車の設計 ・解析の為の基本ソフトです． "
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【★】本解析ソフトは平歯車の設計・解析を強力にサポートします．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【□】また，本解析ソフトは平歯車の教材として役立ちます．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10)
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　－ソフトの特徴－　　"
        Instance.TextBox77.Text &= Chr(13) & Chr(10)
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【★】広い適用範囲をカバーします．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【★】多彩な設計を提供します．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【★】豊富な解析を提供します．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【★】多彩な表示により詳細な把握が可能です．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【★】高い拡張性を有します．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10)
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　－内容－"
        Instance.TextBox77.Text &= Chr(13) & Chr(10)
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【適用範囲】"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□転位設計対応"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□バックラッシュ，誤差等対応"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【設計】"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□自由度の高い高速自動設計ができます．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□外形，諸元等の設計が可能です．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□各種設計により設計精度を高めます．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【解析】"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□多種類の解析が可能です．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□多角的に，設計にフィードバックすることができます．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　【表示】"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□各種設定が可能です．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10) & "　　　　□多くの視点から表現し詳細な把握を可能とします．"
        Instance.TextBox77.Text &= Chr(13) & Chr(10)
        ' The file name contains two spaces between 解析 and 概要, and it must match the name on disk
        ' exactly.
        Dim filePath As String = GetExeAppPath() & "\System\画像\解析\解析  概要.png"
        ' Image.FromFile throws if the file is missing or is not a valid image. Because this
        ' handler catches nothing, that exception escapes Load and the text in TextBox2 below is
        ' never written. The file also stays open for as long as the Image object lives.
        Dim i1 As Image = Image.FromFile(filePath)
        Instance.PictureBox1.Image = i1
        ' The second panel starts over with = rather than &=, so it is independent of TextBox77.
        ' It follows the same CRLF-first line pattern.
        Instance.TextBox2.Text = Chr(13) & Chr(10)
        Instance.TextBox2.Text &= Chr(13) & Chr(10) & " -----------------------------------------"
        Instance.TextBox2.Text &= Chr(13) & Chr(10) & "　　　　◆　概要　"
        Instance.TextBox2.Text &= Chr(13) & Chr(10) & " -----------------------------------------"
        Instance.TextBox2.Text &= Chr(13) & Chr(10) & "　　　　　　　"
        Instance.TextBox2.Text &= Chr(13) & Chr(10) & "　－概要－　　"
        Instance.TextBox2.Text &= Chr(13) & Chr(10)
        Instance.TextBox2.Text &= Chr(13) & Chr(10) & "　　　【□】ここでは，本ソフトの案内・注意事項を示します．"
        Instance.TextBox2.Text &= Chr(13) & Chr(10)
        Instance.TextBox2.Text &= Chr(13) & Chr(10) & "　　　【□】本ソフトご使用の際は案内・注意事項に従ってご使用ください．"
        Instance.TextBox2.Text &= Chr(13) & Chr(10)
        ' This path uses a different subfolder (注意事項) from the first picture, although the file
        ' name is also 概要.
        Dim filePath2 As String = GetExeAppPath() & "\System\画像\注意事項\概要.png"
        Dim i As Image = Image.FromFile(filePath2)
        Instance.PictureBox3.Image = i
    End Sub

    ''' <summary>
    ''' Runs after the form has closed and passes Nothing for both picture boxes that Load filled.
    ''' Any new PictureBox given an image in Load needs a matching call here.
    ''' </summary>
    Private Sub ホームソフト解説_画像解放(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        SetPageImage(PictureBox1, Nothing)
        SetPageImage(PictureBox3, Nothing)
    End Sub


    ''' <summary>
    ''' Brings the ホーム form forward without closing this window. The three handlers that follow do
    ''' exactly the same, so any change to this navigation has to be repeated in all four.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same navigation as Button9: shows the ホーム form and moves it to the front.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same navigation as Button9, leaving this window open behind the ホーム form.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same navigation as Button9. Going through ホーム.Instance reuses that form's cached window
    ''' rather than creating one here.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

End Class
