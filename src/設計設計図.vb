' Loads bitmaps into 図設計図's picture boxes and drives the design-drawing routines from the settings
' held on several singleton forms. 設計図コントロール copies the user's choices on those forms into locals,
' then forces some radio buttons on and zeroes two text boxes. It checks the zoom entry and the
' keyway dimensions, and runs the drawing and data routines only when RadioButton44 on
' HomeDetailSettingsForm is checked. Every path, including each failed check, ends at Label8,
' which puts the saved choices and text values back. Image swaps go through 画像差し替え, so each
' picture box releases the bitmap it held before.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 設計設計図
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "設計設計図"
    End Sub

    ''' <summary>
    ''' Returns an empty string when there is no entry assembly, which turns the image paths below
    ''' into paths rooted at "\System" on the current drive.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly =
            System.Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then Return ""
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

    ''' <summary>
    ''' The new image is assigned before the old one is disposed, so the box never holds a disposed
    ''' image; the previous bitmap is treated as owned by the box.
    ''' </summary>
    Private Shared Sub 画像差し替え(box As System.Windows.Forms.PictureBox, newImage As Image)
        Dim oldImage As Image = box.Image
        box.Image = newImage
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    Private Sub 設計設計図_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Public Sub 設計図コントロール()

        ' Image.FromFile throws if the file is missing or unreadable, and that happens before any
        ' form state has been changed or saved.
        Dim filePath As String = GetExeAppPath() + "\System\画像\設計図 -イメージ\クラウニング2.bmp"
        Dim myImage As Image = Image.FromFile(filePath)
        画像差し替え(図設計図.Instance.PictureBox41, myImage)

        ' If neither profile radio button is checked, PictureBox39 keeps whatever image it already
        ' had.
        If HomeDetailSettings2Form.Instance.RadioButton23.Checked = True Then
            Dim filePath1 As String = GetExeAppPath() + "\System\画像\設計図 -イメージ\歯形修正 - 直線2.bmp"
            Dim myImage1 As Image = Image.FromFile(filePath1)
            画像差し替え(図設計図.Instance.PictureBox39, myImage1)
        End If


        If HomeDetailSettings2Form.Instance.RadioButton26.Checked = True Then
            Dim filePath1 As String = GetExeAppPath() + "\System\画像\設計図 -イメージ\歯形修正 - 円弧.bmp"
            Dim myImage1 As Image = Image.FromFile(filePath1)
            画像差し替え(図設計図.Instance.PictureBox39, myImage1)
        End If

        ' 加工諸元選択 and 使用諸元選択 record the user's display choice before RadioButton42 is forced on, so it can
        ' be put back after drawing.
        Dim 加工諸元選択 As Double
        加工諸元選択 = 0
        If 設定表示設定.Instance.RadioButton42.Checked = True Then
            加工諸元選択 = 1
        End If

        Dim 使用諸元選択 As Double
        使用諸元選択 = 0
        If 設定表示設定.Instance.RadioButton40.Checked = True Then
            使用諸元選択 = 1
        End If

        Dim k0, l0 As Double
        ' The Text values are converted to Double implicitly, so non-numeric text here throws
        ' instead of reaching the caution dialog; the values are saved so Label8 can write them
        ' back.
        k0 = 設計基本諸元設計.Instance.TextBox14.Text
        l0 = 設計基本諸元設計.Instance.TextBox13.Text
        設定表示設定.Instance.RadioButton42.Checked = True
        設計基本諸元設計.Instance.TextBox14.Text = 0
        設計基本諸元設計.Instance.TextBox13.Text = 0

        ' 右歯面選択 and 左歯面選択 keep the gear setting choice in the same way, before RadioButton36 is forced
        ' on.
        Dim 右歯面選択, 左歯面選択 As Double

        右歯面選択 = 0
        左歯面選択 = 0
        ' Both gear-face choices are saved because RadioButton36 is forced on for the drawing; on
        ' restore, RadioButton35 is set last, so it wins if both flags were 1.
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            右歯面選択 = 1
        End If
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then
            左歯面選択 = 1
        End If
        設定歯車設定.Instance.RadioButton36.Checked = True

        ' Copies the choice made on HomeDetailSettings2Form onto the matching radio button of
        ' HomeDetailSettingsForm before 米印入力 runs.
        If HomeDetailSettings2Form.Instance.RadioButton66.Checked = True Then
            HomeDetailSettingsForm.Instance.RadioButton60.Checked = True
        End If

        If HomeDetailSettings2Form.Instance.RadioButton65.Checked = True Then
            HomeDetailSettingsForm.Instance.RadioButton59.Checked = True
        End If

        HomeDetailSettingsForm.Instance.米印入力()

        Dim aa1, bb1, aa2, bb2, 倍率下限, 倍率上限, aa4, bb4, aa5, bb5 As Double

        aa1 = 0.1
        bb1 = 100
        aa2 = 0.1
        bb2 = 100

        倍率下限 = 0.1
        倍率上限 = 100
        aa4 = 0.1
        bb4 = 100
        aa5 = 0.1
        bb5 = 100

        Dim 表示倍率入力 As Object

        Dim 表示倍率 As Double
        Dim 数値入力 As Boolean

        表示倍率入力 = 図設計図.Instance.TextBox102.Text

        数値入力 = Double.TryParse(表示倍率入力, 表示倍率)

        ' TryParse uses the current culture, so the accepted decimal separator depends on the
        ' system settings.
        If (数値入力 = False) Then
            図設計図.Instance.Show()
            図設計図.Instance.TextBox102.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "設計図表示倍率を半角の数値で入力してください．"
            GoTo Label8
        End If

        ' The zoom must lie from 倍率下限 to 倍率上限, both ends included. For example, 0.1 and 100 pass,
        ' but 0.05 and 100.5 are rejected.
        If 表示倍率 < 倍率下限 Then
            図設計図.Instance.Show()
            図設計図.Instance.TextBox102.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "設計図表示倍率を有効範囲内で入力してください．"

            GoTo Label8
        End If

        If 倍率上限 < 表示倍率 Then
            図設計図.Instance.Show()
            図設計図.Instance.TextBox102.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "設計図表示倍率を有効範囲内で入力してください．"

            GoTo Label8
        End If

        ' 設計図作図 reads the keyway position (TextBox151) and half width (TextBox150) as numbers
        ' when キー溝付円筒 (RadioButton92) is on, so both are checked here before anything is drawn.
        Dim キー溝寸法 As Double
        数値入力 = Double.TryParse(HomeDetailSettingsForm.Instance.TextBox151.Text, キー溝寸法) And Double.TryParse(HomeDetailSettingsForm.Instance.TextBox150.Text, キー溝寸法)

        ' The keyway values matter only when RadioButton92 is on; both texts are parsed into the
        ' same variable because only success is needed, and And evaluates both sides.
        If HomeDetailSettingsForm.Instance.RadioButton92.Checked = True And 数値入力 = False Then
            HomeDetailSettingsForm.Instance.Show()
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage13
            HomeDetailSettingsForm.Instance.BringToFront()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "詳細設定のキー溝付円筒寸法を半角の数値で入力してください．"
            GoTo Label8
        End If

        Dim data1(60) As Double

        ' The 61-element array allocated above is replaced by the array that 解析設定 returns.
        data1 = ホーム.Instance.解析設定

        Dim Tr2 As Double

        Tr2 = data1(5)

        ' When this button is off, nothing is drawn and the form is only brought to the front.
        If HomeDetailSettingsForm.Instance.RadioButton44.Checked = True Then

            図設計図.Instance.Show()
            図設計図.Instance.BringToFront()
            図設計図.Instance.座標コントロール()
            図設計図.Instance.Refresh()
            If HomeDetailSettingsForm.Instance.RadioButton17.Checked = True Then

                図設計図.Instance.TabControl1.SelectedTab = 図設計図.Instance.TabPage7
            End If

            ' Ａ選択 and Ｂ選択 save the two display choices, because 設計図作図 runs once with RadioButton50
            ' on and once with RadioButton44 on. If neither was checked beforehand, RadioButton44
            ' stays checked afterwards.
            Dim Ａ選択, Ｂ選択 As Double

            Ａ選択 = 0
            Ｂ選択 = 0

            If 設定表示設定.Instance.RadioButton50.Checked = True Then
                Ａ選択 = 1
            End If
            If 設定表示設定.Instance.RadioButton44.Checked = True Then
                Ｂ選択 = 1
            End If
            設定表示設定.Instance.RadioButton50.Checked = True

            設計図作図()
            設定表示設定.Instance.RadioButton44.Checked = True
            設計図作図()
            If Ａ選択 = 1 Then
                設定表示設定.Instance.RadioButton50.Checked = True
            End If
            If Ｂ選択 = 1 Then
                設定表示設定.Instance.RadioButton44.Checked = True
            End If
            設計図作図諸元()

            ホーム.Instance.RadioButton12.Checked = True
            ホーム.Instance.RadioButton33.Checked = True
            ' With RadioButton49 checked, the modified tooth-profile data step is skipped; only
            ' 設計図作図データ runs afterwards.
            If HomeDetailSettingsForm.Instance.RadioButton49.Checked = True Then
            Else
                HomeDetailSettings2Form.Instance.修正歯形設計諸元()
                設計図作図データ作成()
            End If
            ホーム.Instance.RadioButton42.Checked = True
            ホーム.Instance.RadioButton12.Checked = False
            設計図作図データ()
        End If

        図設計図.Instance.BringToFront()
        図設計図.Instance.TabControl1.SelectedTab = 図設計図.Instance.TabPage7

' Reached both by normal flow and by every GoTo above. Buttons are re-set only where their saved
' flag is 1, so a button forced on earlier stays on if the user had not chosen it.
Label8:
        If 加工諸元選択 = 1 Then
            設定表示設定.Instance.RadioButton42.Checked = True
        End If
        If 使用諸元選択 = 1 Then
            設定表示設定.Instance.RadioButton40.Checked = True
        End If
        設計基本諸元設計.Instance.TextBox14.Text = k0
        設計基本諸元設計.Instance.TextBox13.Text = l0

        If 右歯面選択 = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        If 左歯面選択 = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If

    End Sub

End Class
