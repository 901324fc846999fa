' Acts as the MDI container window. On load it maps the checked state of one set of option buttons
' onto another set, then makes a series of singleton child forms (each reached through Instance on
' its class) children of this window, gives each a title, and shows most of them. If RadioButton8
' or RadioButton7 is checked, it then closes a subset of those children and hides and disables
' TabControl1 on four of them, and RadioButton7 also retitles most of them. The order matters:
' children are parented before Show so they open inside this window, and ホーム is maximized and
' shown last so it ends up in front. The menu handlers either bring one design form forward on a
' chosen tab or end the application, and a shared helper returns the folder of the entry
' executable.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The load handler reads RadioButton4 to RadioButton9 as inputs and sets RadioButton21 to
    ''' RadioButton23, RadioButton1 to RadioButton3 and RadioButton10 as outputs. WithEvents lets
    ''' handlers attach to their events with Handles.
    ''' </summary>
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Runs once, before this window is first displayed. The steps run in a fixed order: map the
    ''' option buttons, parent the children, set titles, show them, trim them by mode, then bring
    ''' ホーム forward.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ''初めの画像のためのプログラム
        If RadioButton6.Checked = True Then
            ' Each of RadioButton6, RadioButton5 and RadioButton4 selects one of RadioButton21,
            ' RadioButton23 or RadioButton22, and every one of these blocks also checks
            ' RadioButton2.
            RadioButton21.Checked = True
            RadioButton2.Checked = True
        End If
        If RadioButton5.Checked = True Then
            RadioButton23.Checked = True
            RadioButton2.Checked = True
        End If
        If RadioButton4.Checked = True Then
            RadioButton22.Checked = True
            RadioButton2.Checked = True
        End If
        ' Both RadioButton7 blocks run in order, so the later one below sets RadioButton21 and
        ' RadioButton2 after RadioButton3 has been set here.
        If RadioButton7.Checked = True Then
            RadioButton21.Checked = True
            RadioButton3.Checked = True
        End If
        If RadioButton8.Checked = True Then
            RadioButton21.Checked = True
            ' RadioButton8 pairs RadioButton21 with RadioButton1. This block runs before the
            ' second RadioButton7 block, so if both inputs are checked, the RadioButton7
            ' assignments are applied last.
            RadioButton1.Checked = True
        End If
        If RadioButton7.Checked = True Then
            RadioButton21.Checked = True
            RadioButton2.Checked = True
        End If
        If RadioButton9.Checked = True Then
            RadioButton21.Checked = True
            ' This block runs last, so for any button it shares with an earlier block, the
            ' RadioButton9 assignment is the one applied last.
            RadioButton10.Checked = True
        End If


        ''''' 合併


        ホーム.Instance.MdiParent = Me
        ホームソフト解説.Instance.MdiParent = Me
        ホーム解析手順.Instance.MdiParent = Me
        ' Setting MdiParent before Show makes each form open as a child inside this window rather
        ' than as a separate top-level window.
        HomeManualForm.Instance.MdiParent = Me
        HomeManualForm2.Instance.MdiParent = Me
        HomeManualForm3.Instance.MdiParent = Me
        HomeDetailSettingsForm.Instance.MdiParent = Me
        HomeDetailSettings2Form.Instance.MdiParent = Me
        HomeDetailSettingsForm2.Instance.MdiParent = Me
        解析動画.Instance.MdiParent = Me
        解析立体.Instance.MdiParent = Me
        各種コーション表示.Instance.MdiParent = Me
        図解析図.Instance.MdiParent = Me
        図取説.Instance.MdiParent = Me
        図特性図.Instance.MdiParent = Me
        設計各種.Instance.MdiParent = Me
        設計基本諸元設計.Instance.MdiParent = Me
        設計取説.Instance.MdiParent = Me
        設計諸元設計.Instance.MdiParent = Me
        設定歯車設定.Instance.MdiParent = Me
        設定取説.Instance.MdiParent = Me
        設定表示設定.Instance.MdiParent = Me
        HomeManualForm4.Instance.MdiParent = Me
        HomeDetailSettingsForm3.Instance.MdiParent = Me
        解析強度.Instance.MdiParent = Me
        課題対応.Instance.MdiParent = Me
        ファイル.Instance.MdiParent = Me
        図設計図.Instance.MdiParent = Me

        ''ホーム
        ホーム.Instance.Text = "ホーム "
        ホームソフト解説.Instance.Text = "ホームソフト解説 "
        ホーム解析手順.Instance.Text = "ホーム解析手順 "
        ' Titles carry a trailing space. The RadioButton7 branch later overwrites several of
        ' these, some with a single space.
        HomeManualForm.Instance.Text = "ホーム取説Ⅰ "
        HomeManualForm2.Instance.Text = "ホーム取説Ⅱ "
        HomeManualForm3.Instance.Text = "ホーム取説Ⅲ "
        HomeDetailSettingsForm.Instance.Text = "ホーム詳細設定Ⅰ "
        HomeDetailSettings2Form.Instance.Text = "ホーム詳細設定Ⅱ "
        HomeDetailSettingsForm2.Instance.Text = "ホーム詳細設定Ⅲ "
        解析動画.Instance.Text = "解析動画 "
        解析立体.Instance.Text = "解析立体 "
        各種コーション表示.Instance.Text = "各種コーション表示 "
        図解析図.Instance.Text = "図解析図 "
        図取説.Instance.Text = "図取説 "
        図特性図.Instance.Text = "図特性図 "
        設計各種.Instance.Text = "設計各種 "
        設計基本諸元設計.Instance.Text = "設計基本諸元設計 "
        設計取説.Instance.Text = "設計取説 "
        設計諸元設計.Instance.Text = "設計諸元設計 "
        設定歯車設定.Instance.Text = "設定歯車設定 "
        設定取説.Instance.Text = "設定取説 "
        設定表示設定.Instance.Text = "設定表示設定 "
        HomeManualForm4.Instance.Text = "ホーム取説Ⅳ "
        HomeDetailSettingsForm3.Instance.Text = "ホーム詳細設定Ⅳ "
        解析強度.Instance.Text = "解析強度 "
        課題対応.Instance.Text = "課題対応 "
        ファイル.Instance.Text = "ファイル "
        図設計図.Instance.Text = "図設計図 "

        '全てのフォームを一旦表示
        ホーム.Instance.Show()
        ホームソフト解説.Instance.Show()
        ホーム解析手順.Instance.Show()
        ' Show creates each child's window handle and controls now, so later switching between
        ' children brings an existing form forward instead of building it.
        HomeManualForm.Instance.Show()
        HomeManualForm2.Instance.Show()
        HomeManualForm3.Instance.Show()
        HomeDetailSettingsForm.Instance.Show()
        HomeDetailSettingsForm2.Instance.Show()
        解析動画.Instance.Show()
        解析立体.Instance.Show()
        図解析図.Instance.Show()
        図取説.Instance.Show()
        図特性図.Instance.Show()
        設計各種.Instance.Show()
        設計基本諸元設計.Instance.Show()
        設計取説.Instance.Show()
        設計諸元設計.Instance.Show()
        設定歯車設定.Instance.Show()
        設定取説.Instance.Show()
        設定表示設定.Instance.Show()
        HomeManualForm4.Instance.Show()
        HomeDetailSettingsForm3.Instance.Show()
        解析強度.Instance.Show()
        ファイル.Instance.Show()
        図設計図.Instance.Show()
        ''一旦表示してから閉じる　動作を軽くするテクニック
        ' HomeManualForm4, HomeDetailSettingsForm3 and 解析強度 stay open behind ホーム like the
        ' others: closed, they were disposed, and ホーム's buttons then showed a new default
        ' instance outside this window.
        ''解析優先ボタンが押された場合非表示にするもの
        If RadioButton8.Checked = True Then
            ホームソフト解説.Instance.Close()
            ホーム解析手順.Instance.Close()
            ' Forms not in this list, such as ホーム, HomeManualForm2 and the settings and design
            ' children, stay open as children of this window.
            HomeManualForm.Instance.Close()
            HomeManualForm3.Instance.Close()
            解析動画.Instance.Close()
            解析立体.Instance.Close()
            各種コーション表示.Instance.Close()
            ' My.Forms creates the default instance on first access, so this line may build
            ' 図特性図3 only to close it at once.
            My.Forms.図特性図3.Close()
            図特性図.Instance.Close()
            HomeManualForm4.Instance.Close()
            HomeDetailSettingsForm3.Instance.Close()
            解析強度.Instance.Close()
            課題対応.Instance.Close()
            ファイル.Instance.Close()
            図設計図.Instance.Close()
        End If
        ''メニューリボンから表示を隠す
        If RadioButton8.Checked = True Then
            ' Only the tab controls are hidden, not their forms, so these four children stay open
            ' inside this window without their tabbed content. Disabling as well keeps them from
            ' taking input if something makes them visible again.
            HomeDetailSettingsForm.Instance.TabControl1.Visible = False
            HomeDetailSettingsForm2.Instance.TabControl1.Visible = False
            設計各種.Instance.TabControl1.Visible = False
            設計諸元設計.Instance.TabControl1.Visible = False
            HomeDetailSettingsForm.Instance.TabControl1.Enabled = False
            HomeDetailSettingsForm2.Instance.TabControl1.Enabled = False
            設計各種.Instance.TabControl1.Enabled = False
            設計諸元設計.Instance.TabControl1.Enabled = False
        End If

        ''設計優先ボタンが押された場合非表示にするもの
        If RadioButton7.Checked = True Then
            ホーム.Instance.Text = "ホーム "
            ' A single-space title leaves the caption visually blank while still assigning a
            ' non-empty string.
            HomeManualForm.Instance.Text = " "
            HomeManualForm2.Instance.Text = "取説 "
            HomeDetailSettingsForm.Instance.Text = " "
            HomeDetailSettings2Form.Instance.Text = "設計・設定 "
            HomeDetailSettingsForm2.Instance.Text = " "
            図解析図.Instance.Text = "解析図 "
            図取説.Instance.Text = "図取説 "
            図特性図.Instance.Text = "特性図 "
            設計各種.Instance.Text = " "
            設計基本諸元設計.Instance.Text = "基本諸元設計 "
            設計取説.Instance.Text = "設計取説 "
            設計諸元設計.Instance.Text = " "
            設定歯車設定.Instance.Text = "歯車設定 "
            設定取説.Instance.Text = "設定取説 "
            設定表示設定.Instance.Text = "表示設定 "
        End If
        ' Closes the same forms as the RadioButton8 branch except 図特性図, which stays open here
        ' under the title set just above.
        If RadioButton7.Checked = True Then
            ホームソフト解説.Instance.Close()
            ホーム解析手順.Instance.Close()
            HomeManualForm.Instance.Close()
            HomeManualForm3.Instance.Close()
            解析動画.Instance.Close()
            解析立体.Instance.Close()
            各種コーション表示.Instance.Close()
            My.Forms.図特性図3.Close()
            HomeManualForm4.Instance.Close()
            HomeDetailSettingsForm3.Instance.Close()
            解析強度.Instance.Close()
            課題対応.Instance.Close()
            ファイル.Instance.Close()
            図設計図.Instance.Close()
        End If
        ''メニューリボンから表示を隠す
        If RadioButton7.Checked = True Then
            ' Sets the same four tab controls to the same values as the RadioButton8 branch, so if
            ' both buttons are checked, running both blocks gives the same result as running one.
            HomeDetailSettingsForm.Instance.TabControl1.Visible = False
            HomeDetailSettingsForm2.Instance.TabControl1.Visible = False
            設計各種.Instance.TabControl1.Visible = False
            設計諸元設計.Instance.TabControl1.Visible = False
            HomeDetailSettingsForm.Instance.TabControl1.Enabled = False
            HomeDetailSettingsForm2.Instance.TabControl1.Enabled = False
            設計各種.Instance.TabControl1.Enabled = False
            設計諸元設計.Instance.TabControl1.Enabled = False
        End If

        ''合併の段の終了


        'ファイルボダンの場合 WindowState が消される
        ホーム.Instance.WindowState = FormWindowState.Maximized


        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' 設計基本諸元設計 is shown at load and closed in neither mode, so this reuses that open child. The
    ''' handler brings it forward and switches its TabControl1 to TabPage2.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
        設計基本諸元設計.Instance.TabControl1.SelectedTab = 設計基本諸元設計.Instance.TabPage2
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Application.Exit asks each open form to close and then ends the application's message
        ' loop.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Returns the folder holding the executable that started the process, without a trailing
    ''' separator. For example, an entry assembly Tool.exe inside a folder App gives the path of
    ''' App.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim assm As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly returns Nothing when the process was not started from a managed
        ' executable, for example when the code is hosted by unmanaged code. The caller then gets
        ' a zero-length string instead of Nothing.
        If assm Is Nothing Then
            Return ""
        End If
        ' Location is the full path of the loaded assembly file, and GetDirectoryName strips the
        ' file name from it.
        Return System.IO.Path.GetDirectoryName(assm.Location)
    End Function

End Class
