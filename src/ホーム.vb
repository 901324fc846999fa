' Sets up the ホーム form when it loads. It reads a key value from a text file beside the executable,
' derives key1 from it and compares key1 with a key chosen by the radio buttons on MDIParent1;
' when they differ, input fields on 設計基本諸元設計 are disabled. The same MDIParent1 radio buttons then
' decide which controls, on this form and on other forms reached through their shared Instance
' properties, are hidden, disabled, renamed or given default values. Many picture boxes then get
' fresh white bitmaps. Finally three control routines on 設計基本諸元設計 and 設計諸元設計 run, so they see the
' states set here.
Option Strict Off
Option Explicit On
Imports System.IO


Partial Public Class ホーム
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, step by step, with no early return; the only jump is to the
    ''' 判定終了 label. An exception from the file read or from a bitmap constructor ends the handler,
    ''' so the later picture clearing and the three closing calls do not run.
    ''' </summary>
    Private Sub ホーム_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' temp_name and temp_DName receive the first field of lines one and two of the key file.
        ' key1 is the value later compared with decryptKey, and temp is compared with key1 in the
        ' RadioButton22 check.
        Dim temp_name, temp_DName, Read_Key_PassWord, key1, temp As String
        ' The key file sits in a System folder under the path returned by GetExeAppPath. If the
        ' file or folder is missing, the StreamReader constructor throws and the rest of Load does
        ' not run.
        Dim Read_KeyFile_path As String = GetExeAppPath() & "\System\System Data.txt"

        ' The file is decoded as Shift_JIS, so any Japanese text in it must be saved in that
        ' encoding to match the keys below.
        Dim sr0 As New StreamReader(Read_KeyFile_path, System.Text.Encoding.GetEncoding("Shift_JIS"))
        ' Holds each raw line read from the file before it is split.
        Dim line As String
        'パスワードキーファイル読込---------------------------------------------------------------
        Dim Read_Number As Double
        ' Read_Number is a Double used as a line counter. It only takes the exact whole values 1,
        ' 2 and 3, so the equality test in the loop condition holds.
        Read_Number = 1
        ' The loop body runs exactly twice, for Read_Number 1 and 2, and stops when the counter
        ' reaches 3. Only the first two lines of the file are read; anything after them is
        ' ignored.
        Do Until Read_Number = 3
            'コンマ区切りデータの読込
            line = sr0.ReadLine()
            ' Split breaks the line at commas and only element zero, the text before the first
            ' comma, is kept. For a line such as abc,def the value abc is stored and def is
            ' dropped; a line with no comma is kept whole.
            Dim spl As String() = Split(line, ",")
            '行位置
            Read_Key_PassWord = spl(0)

            ' On the first pass the first field goes to temp_name.
            If Read_Number = 1 Then
                temp_name = Read_Key_PassWord
            End If

            ' On the second pass the first field goes to temp_DName, which is the source of key1
            ' below.
            If Read_Number = 2 Then
                temp_DName = Read_Key_PassWord
            End If
            ' Advances the counter so the next pass handles the following line; after the second
            ' pass it becomes 3 and the loop ends.
            Read_Number = Read_Number + 1
        Loop

        ' The reader is closed once both lines are read, before any key comparison or form change.
        sr0.Close()

        ' When RadioButton22 on MDIParent1 is selected and key1 equals temp, control jumps to
        ' 判定終了. That skips the length test on temp_DName, the choice of decryptKey and the
        ' disabling of the 設計基本諸元設計 inputs. The mode-based control changes after the label run
        ' either way.
        If MDIParent1.RadioButton22.Checked Then
            If key1 = temp Then
                GoTo 判定終了
            End If
        End If
        ' decryptKey holds the key that key1 must match. data_len is declared String, so under
        ' Option Strict Off the Len result is stored as text and turned back into a number when
        ' compared with 24.0# below.
        Dim decryptKey As String
        Dim data_len As String
        ' Len counts the characters of temp_DName, the first field of line two.
        data_len = Len(temp_DName)

        ' For a value of 24 characters or more, key1 becomes the first 24 characters with four of
        ' them overwritten. For example, a 30-character value is cut to 24, then its 2nd, 5th, 9th
        ' and 15th characters are replaced, giving a key1 of exactly 24 characters.
        If 24.0# <= data_len Then
            ' Left keeps the first 24 characters and drops the rest, so two values that differ
            ' only after the 24th character yield the same key1.
            key1 = Microsoft.VisualBasic.Left(temp_DName, 24)

            ' The Mid statement replaces one character in place at a 1-based position, so key1
            ' keeps its length of 24. Positions 2, 5, 9 and 15 end up as 7, h, b and z whatever
            ' the file held there.
            Mid(key1, 2, 1) = "7"
            Mid(key1, 5, 1) = "h"
            Mid(key1, 9, 1) = "b"
            Mid(key1, 15, 1) = "z"
            End If

        ' For a value shorter than 24 characters, key1 is the value unchanged, with no characters
        ' overwritten. The two If tests are complementary, so exactly one of them assigns key1.
        If 24.0# > data_len Then
            key1 = temp_DName
        End If


        '復号キー
        decryptKey = "<LICENSE_KEY_DEFAULT>"

        ' decryptKey starts with a default, and each following If may replace it. The tests run in
        ' order, so if more than one of these buttons were checked, the last matching one decides.
        If MDIParent1.RadioButton8.Checked Then
            decryptKey = "<LICENSE_KEY_8>"
        End If

        If MDIParent1.RadioButton7.Checked Then
            decryptKey = "<LICENSE_KEY_7>"
        End If

        If MDIParent1.RadioButton9.Checked Then
            decryptKey = "<LICENSE_KEY_9>"
        End If

        ' RadioButton11 selects the same key as RadioButton7.
        If MDIParent1.RadioButton11.Checked Then
            decryptKey = "<LICENSE_KEY_7>"
        End If
        ' With RadioButton9 selected the comparison is skipped entirely, so nothing on 設計基本諸元設計 is
        ' disabled whatever key1 holds.
        If MDIParent1.RadioButton9.Checked = True Then
        Else

            ' A mismatch between key1 and decryptKey disables seven controls on 設計基本諸元設計:
            ' CheckBox1, CheckBox2 and five text boxes. A match leaves them as they are, and this
            ' method never enables them again.
            If key1 = decryptKey Then
            Else

                設計基本諸元設計.Instance.CheckBox1.Enabled = False
                設計基本諸元設計.Instance.TextBox4.Enabled = False
                設計基本諸元設計.Instance.TextBox35.Enabled = False
                設計基本諸元設計.Instance.CheckBox2.Enabled = False
                設計基本諸元設計.Instance.TextBox5.Enabled = False
                設計基本諸元設計.Instance.TextBox19.Enabled = False
                設計基本諸元設計.Instance.TextBox3.Enabled = False

            End If

End If
判定終了:


        Dim bb As Boolean

        bb = MDIParent1.RadioButton21.Checked Or MDIParent1.RadioButton23.Checked

' With RadioButton22 selected, three groups of this form's controls, marked 中歯, 中歯ﾁｪｰﾝ and 中歯ｺﾞﾑ,
' are both disabled and hidden. This method never turns them back on.
If MDIParent1.RadioButton22.Checked Then

            ' Group marked 中歯 has two buttons, seven radio buttons and two labels, each disabled
            ' here and then hidden in the next block.
            Instance.Button34.Enabled = False '中歯
            Instance.Button20.Enabled = False '中歯
            Instance.RadioButton11.Enabled = False '中歯
            Instance.RadioButton34.Enabled = False '中歯
            Instance.RadioButton10.Enabled = False '中歯
            Instance.RadioButton9.Enabled = False '中歯
            Instance.RadioButton8.Enabled = False '中歯
            Instance.RadioButton26.Enabled = False '中歯
            Instance.RadioButton33.Enabled = False '中歯
            Instance.Label9.Enabled = False '中歯
            Instance.Label18.Enabled = False '中歯
            ' The same 中歯 controls are hidden after being disabled, so they neither show nor
            ' respond.
            Instance.Button34.Visible = False '中歯
            Instance.Button20.Visible = False '中歯
            Instance.RadioButton11.Visible = False '中歯
            Instance.RadioButton34.Visible = False '中歯
            Instance.RadioButton10.Visible = False '中歯
            Instance.RadioButton9.Visible = False '中歯
            Instance.RadioButton8.Visible = False '中歯
            Instance.RadioButton26.Visible = False '中歯
            Instance.RadioButton33.Visible = False '中歯
            Instance.Label9.Visible = False '中歯
            Instance.Label18.Visible = False '中歯

            ' Group marked 中歯ﾁｪｰﾝ has two buttons, seven radio buttons and three labels, disabled
            ' first and hidden afterwards.
            Instance.Button40.Enabled = False '中歯ﾁｪｰﾝ
            Instance.Button35.Enabled = False '中歯ﾁｪｰﾝ
            Instance.Label12.Enabled = False '中歯ﾁｪｰﾝ
            Instance.RadioButton15.Enabled = False '中歯ﾁｪｰﾝ
            Instance.RadioButton14.Enabled = False '中歯ﾁｪｰﾝ
            Instance.RadioButton29.Enabled = False '中歯ﾁｪｰﾝ
            Instance.RadioButton19.Enabled = False '中歯ﾁｪｰﾝ
            Instance.RadioButton13.Enabled = False '中歯ﾁｪｰﾝ
            Instance.RadioButton1.Enabled = False '中歯ﾁｪｰﾝ
            Instance.RadioButton2.Enabled = False '中歯ﾁｪｰﾝ
            Instance.Label10.Enabled = False '中歯ﾁｪｰﾝ
            Instance.Label7.Enabled = False '中歯ﾁｪｰﾝ
            ' Hides the 中歯ﾁｪｰﾝ controls that were just disabled.
            Instance.Button40.Visible = False '中歯ﾁｪｰﾝ
            Instance.Button35.Visible = False '中歯ﾁｪｰﾝ
            Instance.Label12.Visible = False '中歯ﾁｪｰﾝ
            Instance.RadioButton15.Visible = False '中歯ﾁｪｰﾝ
            Instance.RadioButton14.Visible = False '中歯ﾁｪｰﾝ
            Instance.RadioButton29.Visible = False '中歯ﾁｪｰﾝ
            Instance.RadioButton19.Visible = False '中歯ﾁｪｰﾝ
            Instance.RadioButton13.Visible = False '中歯ﾁｪｰﾝ
            Instance.RadioButton1.Visible = False '中歯ﾁｪｰﾝ
            Instance.RadioButton2.Visible = False '中歯ﾁｪｰﾝ
            Instance.Label10.Visible = False '中歯ﾁｪｰﾝ
            Instance.Label7.Visible = False '中歯ﾁｪｰﾝ

            ' Group marked 中歯ｺﾞﾑ has three buttons, four radio buttons and two labels, handled the
            ' same way.
            Instance.Button12.Enabled = False '中歯ｺﾞﾑ
            Instance.Button7.Enabled = False '中歯ｺﾞﾑ
            Instance.Button15.Enabled = False '中歯ｺﾞﾑ
            Instance.RadioButton40.Enabled = False '中歯ｺﾞﾑ
            Instance.RadioButton39.Enabled = False '中歯ｺﾞﾑ
            Instance.RadioButton37.Enabled = False '中歯ｺﾞﾑ
            Instance.RadioButton38.Enabled = False '中歯ｺﾞﾑ
            Instance.Label14.Enabled = False '中歯ｺﾞﾑ
            Instance.Label68.Enabled = False '中歯ｺﾞﾑ
            ' Hides the 中歯ｺﾞﾑ controls that were just disabled.
            Instance.Button12.Visible = False '中歯ｺﾞﾑ
            Instance.Button7.Visible = False '中歯ｺﾞﾑ
            Instance.Button15.Visible = False '中歯ｺﾞﾑ
            Instance.RadioButton40.Visible = False '中歯ｺﾞﾑ
            Instance.RadioButton39.Visible = False '中歯ｺﾞﾑ
            Instance.RadioButton37.Visible = False '中歯ｺﾞﾑ
            Instance.RadioButton38.Visible = False '中歯ｺﾞﾑ
            Instance.Label14.Visible = False '中歯ｺﾞﾑ
            Instance.Label68.Visible = False '中歯ｺﾞﾑ

        End If
        Dim dd As Boolean

        dd = MDIParent1.RadioButton21.Checked Or MDIParent1.RadioButton23.Checked

        ' Panel2 is reset to enabled and visible on every load, before the mode branches. It is
        ' hidden again only when the RadioButton8 or RadioButton7 branch below runs.
        Instance.Panel2.Enabled = True

        Instance.Panel2.Visible = True

        ' RadioButton8 mode selects RadioButton26 and RadioButton30 on this form, sets the Label2
        ' caption, and hides Panel2, Panel12, Panel19 and a set of buttons. On other forms it
        ' blanks tab captions, hides panels and buttons, and shows Panel51 on HomeManualForm2. It
        ' also fills defaults: 12 for two 設計基本諸元設計 text boxes and 10 for five 図解析図 text boxes,
        ' with the numbers turned into text under Option Strict Off.
        If MDIParent1.RadioButton8.Checked Then
            ' RadioButton26 is chosen in code here, since this mode then hides most of the buttons
            ' around it.
            Instance.RadioButton26.Checked = True
            ' The caption includes two trailing spaces, which are kept as part of Label2's text.
            Instance.Label2.Text = "クラウニング歯面の接触点  "
            ' Undoes the Panel2 reset made before the branches.
            Instance.Panel2.Enabled = False
            Instance.Panel2.Visible = False
            ' The buttons below are disabled and hidden in pairs; the RadioButton7 branch hides
            ' the same set on this form.
            Instance.Button6.Enabled = False
            Instance.Button6.Visible = False
            Instance.Button5.Enabled = False
            Instance.Button5.Visible = False
            Instance.Button1.Enabled = False
            Instance.Button1.Visible = False
            Instance.Button8.Enabled = False
            Instance.Button8.Visible = False
            Instance.Button17.Enabled = False
            Instance.Button17.Visible = False
            Instance.Button18.Enabled = False
            Instance.Button18.Visible = False
            Instance.Button８.Enabled = False
            Instance.Button８.Visible = False
            Instance.Button11.Enabled = False
            Instance.Button11.Visible = False
            Instance.Panel19.Enabled = False
            Instance.Panel19.Visible = False
            Instance.Button29.Enabled = False
            Instance.Button29.Visible = False
            ' RadioButton30 is selected in code in this mode, as in the RadioButton7 branch.
            Instance.RadioButton30.Checked = True
            Instance.Panel12.Enabled = False
            Instance.Panel12.Visible = False
            設計基本諸元設計.Instance.Button5.Enabled = False
            設計基本諸元設計.Instance.Button5.Visible = False
            設定取説.Instance.Panel1.Enabled = False
            設定取説.Instance.Panel8.Enabled = False
            設定取説.Instance.Panel1.Visible = False
            設定取説.Instance.Panel8.Visible = False
            設定取説.Instance.ButtonA3.Enabled = False
            設定取説.Instance.ButtonA4.Enabled = False
            設定取説.Instance.ButtonA3.Visible = False
            設定取説.Instance.ButtonA4.Visible = False
            ' Tab captions on HomeManualForm2 are set to empty text; only the titles change, not
            ' the tab pages themselves.
            HomeManualForm2.Instance.TabPage1.Text = ""
            HomeManualForm2.Instance.TabPage6.Text = ""
            HomeManualForm2.Instance.TabPage2.Text = ""
            HomeManualForm2.Instance.TabPage3.Text = ""
            HomeManualForm2.Instance.TabPage4.Text = ""
            HomeManualForm2.Instance.TabPage7.Text = ""
            HomeManualForm2.Instance.TabPage8.Text = ""
            ' Panels on HomeManualForm2 are disabled and then hidden, leaving Panel51 as the one
            ' this branch turns on.
            HomeManualForm2.Instance.Panel5.Enabled = False
            HomeManualForm2.Instance.Panel32.Enabled = False
            HomeManualForm2.Instance.Panel1.Enabled = False
            HomeManualForm2.Instance.Panel8.Enabled = False
            HomeManualForm2.Instance.Panel11.Enabled = False
            HomeManualForm2.Instance.Panel42.Enabled = False
            HomeManualForm2.Instance.Panel58.Enabled = False
            HomeManualForm2.Instance.Panel5.Visible = False
            HomeManualForm2.Instance.Panel32.Visible = False
            HomeManualForm2.Instance.Panel1.Visible = False
            HomeManualForm2.Instance.Panel8.Visible = False
            HomeManualForm2.Instance.Panel11.Visible = False
            HomeManualForm2.Instance.Panel42.Visible = False
            HomeManualForm2.Instance.Panel58.Visible = False
            ' Panel51 is set enabled and visible whatever its earlier state; it is the counterpart
            ' of Panel61 in the RadioButton7 branch.
            HomeManualForm2.Instance.Panel51.Enabled = True
            HomeManualForm2.Instance.Panel51.Visible = True
            ' Nine tab captions on HomeDetailSettings2Form are cleared. The RadioButton7 branch
            ' clears TabPage12, TabPage5 and TabPage15 instead of TabPage8, TabPage7, TabPage11
            ' and TabPage9.
            HomeDetailSettings2Form.Instance.TabPage1.Text = ""
            HomeDetailSettings2Form.Instance.TabPage6.Text = ""
            HomeDetailSettings2Form.Instance.TabPage2.Text = ""
            HomeDetailSettings2Form.Instance.TabPage3.Text = ""
            HomeDetailSettings2Form.Instance.TabPage4.Text = ""
            HomeDetailSettings2Form.Instance.TabPage8.Text = ""
            HomeDetailSettings2Form.Instance.TabPage7.Text = ""
            HomeDetailSettings2Form.Instance.TabPage11.Text = ""
            HomeDetailSettings2Form.Instance.TabPage9.Text = ""
            ' The matching panels on HomeDetailSettings2Form are disabled, then hidden in the
            ' lines that follow.
            HomeDetailSettings2Form.Instance.Panel3.Enabled = False
            HomeDetailSettings2Form.Instance.Panel29.Enabled = False
            HomeDetailSettings2Form.Instance.Panel1.Enabled = False
            HomeDetailSettings2Form.Instance.Panel7.Enabled = False
            HomeDetailSettings2Form.Instance.Panel10.Enabled = False
            HomeDetailSettings2Form.Instance.Panel65.Enabled = False
            HomeDetailSettings2Form.Instance.Panel38.Enabled = False
            HomeDetailSettings2Form.Instance.Panel43.Enabled = False
            HomeDetailSettings2Form.Instance.Panel45.Enabled = False
            HomeDetailSettings2Form.Instance.Panel3.Visible = False
            HomeDetailSettings2Form.Instance.Panel29.Visible = False
            HomeDetailSettings2Form.Instance.Panel1.Visible = False
            HomeDetailSettings2Form.Instance.Panel7.Visible = False
            HomeDetailSettings2Form.Instance.Panel10.Visible = False
            HomeDetailSettings2Form.Instance.Panel65.Visible = False
            HomeDetailSettings2Form.Instance.Panel38.Visible = False
            HomeDetailSettings2Form.Instance.Panel43.Visible = False
            HomeDetailSettings2Form.Instance.Panel45.Visible = False
            設定歯車設定.Instance.Panel3.Enabled = False
            設定歯車設定.Instance.Panel3.Visible = False
            設定表示設定.Instance.Panel24.Enabled = False
            設定表示設定.Instance.Panel24.Visible = False
            図解析図.Instance.TabPage6.Text = ""
            図解析図.Instance.TabPage7.Text = ""
            図解析図.Instance.Panel20.Enabled = False
            図解析図.Instance.Panel23.Enabled = False
            図解析図.Instance.Panel20.Visible = False
            図解析図.Instance.Panel23.Visible = False
            図解析図.Instance.Button21.Enabled = False
            図解析図.Instance.Button1.Enabled = False
            図解析図.Instance.Panel19.Enabled = False
            図解析図.Instance.Panel18.Enabled = False
            図解析図.Instance.Button21.Visible = False
            図解析図.Instance.Button1.Visible = False
            図解析図.Instance.Panel19.Visible = False
            図解析図.Instance.Panel18.Visible = False
            図解析図.Instance.Button20.Enabled = False
            図解析図.Instance.Button20.Visible = False
            図解析図.Instance.Button7.Enabled = False
            図解析図.Instance.Button7.Visible = False
            図取説.Instance.TabPage2.Text = ""
            図取説.Instance.TabPage3.Text = ""
            図取説.Instance.TabPage4.Text = ""
            図取説.Instance.TabPage5.Text = ""
            図取説.Instance.TabPage9.Text = ""
            図取説.Instance.TabPage6.Text = ""
            図取説.Instance.TabPage10.Text = ""
            図取説.Instance.TabPage7.Text = ""
            図取説.Instance.TabPage8.Text = ""
            図取説.Instance.Panel10.Enabled = False
            図取説.Instance.Panel3.Enabled = False
            図取説.Instance.Panel1.Enabled = False
            図取説.Instance.Panel13.Enabled = False
            図取説.Instance.Panel38.Enabled = False
            図取説.Instance.Panel20.Enabled = False
            図取説.Instance.Panel45.Enabled = False
            図取説.Instance.Panel31.Enabled = False
            図取説.Instance.Panel36.Enabled = False
            図取説.Instance.Panel10.Visible = False
            図取説.Instance.Panel3.Visible = False
            図取説.Instance.Panel1.Visible = False
            図取説.Instance.Panel13.Visible = False
            図取説.Instance.Panel38.Visible = False
            図取説.Instance.Panel20.Visible = False
            図取説.Instance.Panel45.Visible = False
            図取説.Instance.Panel31.Visible = False
            図取説.Instance.Panel36.Visible = False

            設計基本諸元設計.Instance.TextBox11.Text = 12
            設計基本諸元設計.Instance.TextBox10.Text = 12
            図解析図.Instance.TextBox1.Text = 10
            図解析図.Instance.TextBox3.Text = 10
            図解析図.Instance.TextBox5.Text = 10
            図解析図.Instance.TextBox7.Text = 10
            図解析図.Instance.TextBox9.Text = 10
            設定表示設定.Instance.RadioButton36.Checked = True

        End If

        ' RadioButton7 mode mirrors the RadioButton8 branch on this form, with these differences:
        ' it selects RadioButton33, uses a different Label2 caption and shows Panel61 on
        ' HomeManualForm2. It also sets the 図特性図 tab and label and the 図解析図 Button1 to 特性図
        ' captions, and fills defaults of 6 and 15 instead of 12 and 10. If both buttons were
        ' checked, both branches run in this order and the values set here win.
        If MDIParent1.RadioButton7.Checked Then
            ' RadioButton33 is chosen in code for this mode, where RadioButton8 mode chooses
            ' RadioButton26.
            Instance.RadioButton33.Checked = True
            ' Label2 gets this mode's own caption.
            Instance.Label2.Text = "低騒音化の為の歯形修正法"
            Instance.Panel2.Enabled = False
            Instance.Panel2.Visible = False
            ' The same buttons as in the RadioButton8 branch are disabled and hidden.
            Instance.Button6.Enabled = False
            Instance.Button6.Visible = False
            Instance.Button5.Enabled = False
            Instance.Button5.Visible = False
            Instance.Button1.Enabled = False
            Instance.Button1.Visible = False
            Instance.Button8.Enabled = False
            Instance.Button8.Visible = False
            Instance.Button17.Enabled = False
            Instance.Button17.Visible = False
            Instance.Button18.Enabled = False
            Instance.Button18.Visible = False
            Instance.Button８.Enabled = False
            Instance.Button８.Visible = False
            Instance.Button11.Enabled = False
            Instance.Button11.Visible = False
            Instance.Panel19.Enabled = False
            Instance.Panel19.Visible = False
            Instance.Button29.Enabled = False
            Instance.Button29.Visible = False
            ' RadioButton30 is selected here just as in the RadioButton8 branch.
            Instance.RadioButton30.Checked = True
            Instance.Panel12.Enabled = False
            Instance.Panel12.Visible = False
            設計基本諸元設計.Instance.Button5.Enabled = False
            設計基本諸元設計.Instance.Button5.Visible = False
            設定取説.Instance.Panel1.Enabled = False
            設定取説.Instance.Panel8.Enabled = False
            設定取説.Instance.Panel1.Visible = False
            設定取説.Instance.Panel8.Visible = False
            設定取説.Instance.ButtonA3.Enabled = False
            設定取説.Instance.ButtonA4.Enabled = False
            設定取説.Instance.ButtonA3.Visible = False
            設定取説.Instance.ButtonA4.Visible = False
            ' Six HomeManualForm2 tab captions are cleared, including TabPage5 where the
            ' RadioButton8 branch clears TabPage7 and TabPage8.
            HomeManualForm2.Instance.TabPage1.Text = ""
            HomeManualForm2.Instance.TabPage6.Text = ""
            HomeManualForm2.Instance.TabPage2.Text = ""
            HomeManualForm2.Instance.TabPage3.Text = ""
            HomeManualForm2.Instance.TabPage4.Text = ""
            HomeManualForm2.Instance.TabPage5.Text = ""
            ' Panel22 is disabled here where the RadioButton8 branch disables Panel42 and Panel58.
            HomeManualForm2.Instance.Panel5.Enabled = False
            HomeManualForm2.Instance.Panel32.Enabled = False
            HomeManualForm2.Instance.Panel1.Enabled = False
            HomeManualForm2.Instance.Panel8.Enabled = False
            HomeManualForm2.Instance.Panel11.Enabled = False
            HomeManualForm2.Instance.Panel22.Enabled = False
            HomeManualForm2.Instance.Panel5.Visible = False
            HomeManualForm2.Instance.Panel32.Visible = False
            HomeManualForm2.Instance.Panel1.Visible = False
            HomeManualForm2.Instance.Panel8.Visible = False
            HomeManualForm2.Instance.Panel11.Visible = False
            HomeManualForm2.Instance.Panel22.Visible = False
            ' Panel61 is set enabled and visible, the counterpart of Panel51 in the other mode.
            HomeManualForm2.Instance.Panel61.Enabled = True
            HomeManualForm2.Instance.Panel61.Visible = True
            ' Eight HomeDetailSettings2Form tab captions are cleared for this mode.
            HomeDetailSettings2Form.Instance.TabPage1.Text = ""
            HomeDetailSettings2Form.Instance.TabPage6.Text = ""
            HomeDetailSettings2Form.Instance.TabPage2.Text = ""
            HomeDetailSettings2Form.Instance.TabPage3.Text = ""
            HomeDetailSettings2Form.Instance.TabPage4.Text = ""
            HomeDetailSettings2Form.Instance.TabPage12.Text = ""
            HomeDetailSettings2Form.Instance.TabPage5.Text = ""
            HomeDetailSettings2Form.Instance.TabPage15.Text = ""
            ' Panels 59, 22 and 62 are switched off here, where the RadioButton8 branch switches
            ' off 65, 38, 43 and 45.
            HomeDetailSettings2Form.Instance.Panel3.Enabled = False
            HomeDetailSettings2Form.Instance.Panel29.Enabled = False
            HomeDetailSettings2Form.Instance.Panel1.Enabled = False
            HomeDetailSettings2Form.Instance.Panel7.Enabled = False
            HomeDetailSettings2Form.Instance.Panel10.Enabled = False
            HomeDetailSettings2Form.Instance.Panel59.Enabled = False
            HomeDetailSettings2Form.Instance.Panel22.Enabled = False
            HomeDetailSettings2Form.Instance.Panel62.Enabled = False
            HomeDetailSettings2Form.Instance.Panel3.Visible = False
            HomeDetailSettings2Form.Instance.Panel29.Visible = False
            HomeDetailSettings2Form.Instance.Panel1.Visible = False
            HomeDetailSettings2Form.Instance.Panel7.Visible = False
            HomeDetailSettings2Form.Instance.Panel10.Visible = False
            HomeDetailSettings2Form.Instance.Panel59.Visible = False
            HomeDetailSettings2Form.Instance.Panel22.Visible = False
            HomeDetailSettings2Form.Instance.Panel62.Visible = False
            設定表示設定.Instance.Panel24.Enabled = False
            設定表示設定.Instance.Panel24.Visible = False
            図解析図.Instance.TabPage6.Text = ""
            図解析図.Instance.TabPage7.Text = ""
            図解析図.Instance.Panel20.Enabled = False
            図解析図.Instance.Panel23.Enabled = False
            図解析図.Instance.Panel20.Visible = False
            図解析図.Instance.Panel23.Visible = False
            図解析図.Instance.Button21.Enabled = False
            図解析図.Instance.Panel18.Enabled = False
            図解析図.Instance.Button21.Visible = False
            図解析図.Instance.Panel18.Visible = False
            図解析図.Instance.Button20.Enabled = False
            図解析図.Instance.Panel17.Enabled = False
            図解析図.Instance.Button20.Visible = False
            図解析図.Instance.Panel17.Visible = False
            図解析図.Instance.Button7.Enabled = False
            図解析図.Instance.Button7.Visible = False
            図特性図.Instance.TabPage1.Text = ""
            図特性図.Instance.TabPage2.Text = ""
            図特性図.Instance.Panel6.Enabled = False
            図特性図.Instance.Panel4.Enabled = False
            図特性図.Instance.Panel6.Visible = False
            図特性図.Instance.Panel4.Visible = False
            図特性図.Instance.TabPage3.Text = "特性図"
            図特性図.Instance.Label30.Text = "特性図"
            図解析図.Instance.Button1.Text = "特性図へ"
            図取説.Instance.TabPage2.Text = ""
            図取説.Instance.TabPage3.Text = ""
            図取説.Instance.TabPage4.Text = ""
            図取説.Instance.TabPage5.Text = ""
            図取説.Instance.TabPage9.Text = ""
            図取説.Instance.TabPage6.Text = ""
            図取説.Instance.TabPage7.Text = ""
            図取説.Instance.TabPage8.Text = ""
            図取説.Instance.Panel10.Enabled = False
            図取説.Instance.Panel3.Enabled = False
            図取説.Instance.Panel1.Enabled = False
            図取説.Instance.Panel13.Enabled = False
            図取説.Instance.Panel38.Enabled = False
            図取説.Instance.Panel20.Enabled = False
            図取説.Instance.Panel31.Enabled = False
            図取説.Instance.Panel36.Enabled = False
            図取説.Instance.Panel10.Visible = False
            図取説.Instance.Panel3.Visible = False
            図取説.Instance.Panel1.Visible = False
            図取説.Instance.Panel13.Visible = False
            図取説.Instance.Panel38.Visible = False
            図取説.Instance.Panel20.Visible = False
            図取説.Instance.Panel31.Visible = False
            図取説.Instance.Panel36.Visible = False

            設計基本諸元設計.Instance.TextBox11.Text = 6
            設計基本諸元設計.Instance.TextBox10.Text = 6
            図解析図.Instance.TextBox1.Text = 15
            図解析図.Instance.TextBox3.Text = 15
            図解析図.Instance.TextBox5.Text = 15
            図解析図.Instance.TextBox7.Text = 15
            図解析図.Instance.TextBox9.Text = 15

        End If

        Dim ee As Boolean
        ee = MDIParent1.RadioButton9.Checked

        ' Each picture box below gets a new bitmap of its own size, painted white. The fill covers
        ' VisibleClipBounds, which for a bitmap is the whole image, and the Graphics is disposed
        ' before the bitmap becomes the box's Image. A box with zero width or height makes the
        ' Bitmap constructor throw ArgumentException, which ends Load here.
        Dim bmp As System.Drawing.Bitmap
        Dim g As System.Drawing.Graphics
        bmp = New System.Drawing.Bitmap(図設計図.Instance.PictureBox37.Width, 図設計図.Instance.PictureBox37.Height)
        g = System.Drawing.Graphics.FromImage(bmp)
        g.FillRectangle(Brushes.White, g.VisibleClipBounds)
        ' Only the Graphics is disposed; the bitmap stays in use as the picture box image.
        g.Dispose()
        図設計図.Instance.PictureBox37.Image = bmp

        ' PictureBox41 of 図設計図 is cleared the same way.
        Dim bmp41 As System.Drawing.Bitmap
        Dim g41 As System.Drawing.Graphics
        bmp41 = New System.Drawing.Bitmap(図設計図.Instance.PictureBox41.Width, 図設計図.Instance.PictureBox41.Height)
        g41 = System.Drawing.Graphics.FromImage(bmp41)
        g41.FillRectangle(Brushes.White, g41.VisibleClipBounds)
        g41.Dispose()
        図設計図.Instance.PictureBox41.Image = bmp41

        ' PictureBox39 of 図設計図 is cleared the same way.
        Dim bmp39 As System.Drawing.Bitmap
        Dim g39 As System.Drawing.Graphics
        bmp39 = New System.Drawing.Bitmap(図設計図.Instance.PictureBox39.Width, 図設計図.Instance.PictureBox39.Height)
        g39 = System.Drawing.Graphics.FromImage(bmp39)
        g39.FillRectangle(Brushes.White, g39.VisibleClipBounds)
        g39.Dispose()
        図設計図.Instance.PictureBox39.Image = bmp39


        ' The 図解析図 boxes PictureBox1 to PictureBox28 are cleared this way in every mode, each with
        ' its own bitmap.
        Dim bmp1 As System.Drawing.Bitmap
        Dim g1 As System.Drawing.Graphics
        bmp1 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox1.Width, 図解析図.Instance.PictureBox1.Height)
        g1 = System.Drawing.Graphics.FromImage(bmp1)
        g1.FillRectangle(Brushes.White, g1.VisibleClipBounds)
        g1.Dispose()
        図解析図.Instance.PictureBox1.Image = bmp1

        Dim bmp2 As System.Drawing.Bitmap
        Dim g2 As System.Drawing.Graphics
        bmp2 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox2.Width, 図解析図.Instance.PictureBox2.Height)
        g2 = System.Drawing.Graphics.FromImage(bmp2)
        g2.FillRectangle(Brushes.White, g2.VisibleClipBounds)
        g2.Dispose()
        図解析図.Instance.PictureBox2.Image = bmp2

        Dim bmp3 As System.Drawing.Bitmap
        Dim g3 As System.Drawing.Graphics
        bmp3 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox3.Width, 図解析図.Instance.PictureBox3.Height)
        g3 = System.Drawing.Graphics.FromImage(bmp3)
        g3.FillRectangle(Brushes.White, g3.VisibleClipBounds)
        g3.Dispose()
        図解析図.Instance.PictureBox3.Image = bmp3

        Dim bmp4 As System.Drawing.Bitmap
        Dim g4 As System.Drawing.Graphics
        bmp4 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox4.Width, 図解析図.Instance.PictureBox4.Height)
        g4 = System.Drawing.Graphics.FromImage(bmp4)
        g4.FillRectangle(Brushes.White, g4.VisibleClipBounds)
        g4.Dispose()
        図解析図.Instance.PictureBox4.Image = bmp4

        Dim bmp5 As System.Drawing.Bitmap
        Dim g5 As System.Drawing.Graphics
        bmp5 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox5.Width, 図解析図.Instance.PictureBox5.Height)
        g5 = System.Drawing.Graphics.FromImage(bmp5)
        g5.FillRectangle(Brushes.White, g5.VisibleClipBounds)
        g5.Dispose()
        図解析図.Instance.PictureBox5.Image = bmp5

        Dim bmp6 As System.Drawing.Bitmap
        Dim g6 As System.Drawing.Graphics
        bmp6 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox6.Width, 図解析図.Instance.PictureBox6.Height)
        g6 = System.Drawing.Graphics.FromImage(bmp6)
        g6.FillRectangle(Brushes.White, g6.VisibleClipBounds)
        g6.Dispose()
        図解析図.Instance.PictureBox6.Image = bmp6

        Dim bmp7 As System.Drawing.Bitmap
        Dim g7 As System.Drawing.Graphics
        bmp7 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox7.Width, 図解析図.Instance.PictureBox7.Height)
        g7 = System.Drawing.Graphics.FromImage(bmp7)
        g7.FillRectangle(Brushes.White, g7.VisibleClipBounds)
        g7.Dispose()
        図解析図.Instance.PictureBox7.Image = bmp7

        Dim bmp8 As System.Drawing.Bitmap
        Dim g8 As System.Drawing.Graphics
        bmp8 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox8.Width, 図解析図.Instance.PictureBox8.Height)
        g8 = System.Drawing.Graphics.FromImage(bmp8)
        g8.FillRectangle(Brushes.White, g8.VisibleClipBounds)
        g8.Dispose()
        図解析図.Instance.PictureBox8.Image = bmp8

        Dim bmp9 As System.Drawing.Bitmap
        Dim g9 As System.Drawing.Graphics
        bmp9 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox9.Width, 図解析図.Instance.PictureBox9.Height)
        g9 = System.Drawing.Graphics.FromImage(bmp9)
        g9.FillRectangle(Brushes.White, g9.VisibleClipBounds)
        g9.Dispose()
        図解析図.Instance.PictureBox9.Image = bmp9

        Dim bmp10 As System.Drawing.Bitmap
        Dim g10 As System.Drawing.Graphics
        bmp10 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox10.Width, 図解析図.Instance.PictureBox10.Height)
        g10 = System.Drawing.Graphics.FromImage(bmp10)
        g10.FillRectangle(Brushes.White, g10.VisibleClipBounds)
        g10.Dispose()
        図解析図.Instance.PictureBox10.Image = bmp10

        Dim bmp11 As System.Drawing.Bitmap
        Dim g11 As System.Drawing.Graphics
        bmp11 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox11.Width, 図解析図.Instance.PictureBox11.Height)
        g11 = System.Drawing.Graphics.FromImage(bmp11)
        g11.FillRectangle(Brushes.White, g11.VisibleClipBounds)
        g11.Dispose()
        図解析図.Instance.PictureBox11.Image = bmp11

        Dim bmp12 As System.Drawing.Bitmap
        Dim g12 As System.Drawing.Graphics
        bmp12 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox12.Width, 図解析図.Instance.PictureBox12.Height)
        g12 = System.Drawing.Graphics.FromImage(bmp12)
        g12.FillRectangle(Brushes.White, g12.VisibleClipBounds)
        g12.Dispose()
        図解析図.Instance.PictureBox12.Image = bmp12

        Dim bmp13 As System.Drawing.Bitmap
        Dim g13 As System.Drawing.Graphics
        bmp13 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox13.Width, 図解析図.Instance.PictureBox13.Height)
        g13 = System.Drawing.Graphics.FromImage(bmp13)
        g13.FillRectangle(Brushes.White, g13.VisibleClipBounds)
        g13.Dispose()
        図解析図.Instance.PictureBox13.Image = bmp13

        Dim bmp14 As System.Drawing.Bitmap
        Dim g14 As System.Drawing.Graphics
        bmp14 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox14.Width, 図解析図.Instance.PictureBox14.Height)
        g14 = System.Drawing.Graphics.FromImage(bmp14)
        g14.FillRectangle(Brushes.White, g14.VisibleClipBounds)
        g14.Dispose()
        図解析図.Instance.PictureBox14.Image = bmp14

        Dim bmp15 As System.Drawing.Bitmap
        Dim g15 As System.Drawing.Graphics
        bmp15 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox15.Width, 図解析図.Instance.PictureBox15.Height)
        g15 = System.Drawing.Graphics.FromImage(bmp15)
        g15.FillRectangle(Brushes.White, g15.VisibleClipBounds)
        g15.Dispose()
        図解析図.Instance.PictureBox15.Image = bmp15

        Dim bmp16 As System.Drawing.Bitmap
        Dim g16 As System.Drawing.Graphics
        bmp16 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox16.Width, 図解析図.Instance.PictureBox16.Height)
        g16 = System.Drawing.Graphics.FromImage(bmp16)
        g16.FillRectangle(Brushes.White, g16.VisibleClipBounds)
        g16.Dispose()
        図解析図.Instance.PictureBox16.Image = bmp16

        Dim bmp17 As System.Drawing.Bitmap
        Dim g17 As System.Drawing.Graphics
        bmp17 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox17.Width, 図解析図.Instance.PictureBox17.Height)
        g17 = System.Drawing.Graphics.FromImage(bmp17)
        g17.FillRectangle(Brushes.White, g17.VisibleClipBounds)
        g17.Dispose()
        図解析図.Instance.PictureBox17.Image = bmp17

        Dim bmp18 As System.Drawing.Bitmap
        Dim g18 As System.Drawing.Graphics
        bmp18 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox18.Width, 図解析図.Instance.PictureBox18.Height)
        g18 = System.Drawing.Graphics.FromImage(bmp18)
        g18.FillRectangle(Brushes.White, g18.VisibleClipBounds)
        g18.Dispose()
        図解析図.Instance.PictureBox18.Image = bmp18

        Dim bmp19 As System.Drawing.Bitmap
        Dim g19 As System.Drawing.Graphics
        bmp19 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox19.Width, 図解析図.Instance.PictureBox19.Height)
        g19 = System.Drawing.Graphics.FromImage(bmp19)
        g19.FillRectangle(Brushes.White, g19.VisibleClipBounds)
        g19.Dispose()
        図解析図.Instance.PictureBox19.Image = bmp19

        Dim bmp20 As System.Drawing.Bitmap
        Dim g20 As System.Drawing.Graphics
        bmp20 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox20.Width, 図解析図.Instance.PictureBox20.Height)
        g20 = System.Drawing.Graphics.FromImage(bmp20)
        g20.FillRectangle(Brushes.White, g20.VisibleClipBounds)
        g20.Dispose()
        図解析図.Instance.PictureBox20.Image = bmp20

        ' Boxes 23 and 24 are cleared before 21 and 22. The order has no effect because each box
        ' gets its own bitmap.
        Dim bmp23 As System.Drawing.Bitmap
        Dim g23 As System.Drawing.Graphics
        bmp23 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox23.Width, 図解析図.Instance.PictureBox23.Height)
        g23 = System.Drawing.Graphics.FromImage(bmp23)
        g23.FillRectangle(Brushes.White, g23.VisibleClipBounds)
        g23.Dispose()
        図解析図.Instance.PictureBox23.Image = bmp23

        Dim bmp24 As System.Drawing.Bitmap
        Dim g24 As System.Drawing.Graphics
        bmp24 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox24.Width, 図解析図.Instance.PictureBox24.Height)
        g24 = System.Drawing.Graphics.FromImage(bmp24)
        g24.FillRectangle(Brushes.White, g24.VisibleClipBounds)
        g24.Dispose()
        図解析図.Instance.PictureBox24.Image = bmp24

        Dim bmp21 As System.Drawing.Bitmap
        Dim g21 As System.Drawing.Graphics
        bmp21 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox21.Width, 図解析図.Instance.PictureBox21.Height)
        g21 = System.Drawing.Graphics.FromImage(bmp21)
        g21.FillRectangle(Brushes.White, g21.VisibleClipBounds)
        g21.Dispose()
        図解析図.Instance.PictureBox21.Image = bmp21

        Dim bmp22 As System.Drawing.Bitmap
        Dim g22 As System.Drawing.Graphics
        bmp22 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox22.Width, 図解析図.Instance.PictureBox22.Height)
        g22 = System.Drawing.Graphics.FromImage(bmp22)
        g22.FillRectangle(Brushes.White, g22.VisibleClipBounds)
        g22.Dispose()
        図解析図.Instance.PictureBox22.Image = bmp22

        ' Boxes 27 and 28 come before 25 and 26, again with no effect on the result.
        Dim bmp27 As System.Drawing.Bitmap
        Dim g27 As System.Drawing.Graphics
        bmp27 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox27.Width, 図解析図.Instance.PictureBox27.Height)
        g27 = System.Drawing.Graphics.FromImage(bmp27)
        g27.FillRectangle(Brushes.White, g27.VisibleClipBounds)
        g27.Dispose()
        図解析図.Instance.PictureBox27.Image = bmp27

        Dim bmp28 As System.Drawing.Bitmap
        Dim g28 As System.Drawing.Graphics
        bmp28 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox28.Width, 図解析図.Instance.PictureBox28.Height)
        g28 = System.Drawing.Graphics.FromImage(bmp28)
        g28.FillRectangle(Brushes.White, g28.VisibleClipBounds)
        g28.Dispose()
        図解析図.Instance.PictureBox28.Image = bmp28

        Dim bmp25 As System.Drawing.Bitmap
        Dim g25 As System.Drawing.Graphics
        bmp25 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox25.Width, 図解析図.Instance.PictureBox25.Height)
        g25 = System.Drawing.Graphics.FromImage(bmp25)
        g25.FillRectangle(Brushes.White, g25.VisibleClipBounds)
        g25.Dispose()
        図解析図.Instance.PictureBox25.Image = bmp25

        Dim bmp26 As System.Drawing.Bitmap
        Dim g26 As System.Drawing.Graphics
        bmp26 = New System.Drawing.Bitmap(図解析図.Instance.PictureBox26.Width, 図解析図.Instance.PictureBox26.Height)
        g26 = System.Drawing.Graphics.FromImage(bmp26)
        g26.FillRectangle(Brushes.White, g26.VisibleClipBounds)
        g26.Dispose()
        図解析図.Instance.PictureBox26.Image = bmp26

        Dim bb1 As Boolean
        bb1 = MDIParent1.RadioButton8.Checked

        ' The twelve 図特性図 picture boxes are cleared only when RadioButton8 is not selected. In
        ' RadioButton8 mode they keep whatever Image they already hold.
        If MDIParent1.RadioButton8.Checked Then
        Else
            Dim bmp01 As System.Drawing.Bitmap
            Dim g01 As System.Drawing.Graphics
            bmp01 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox5.Width, 図特性図.Instance.PictureBox5.Height)
            g01 = System.Drawing.Graphics.FromImage(bmp01)
            g01.FillRectangle(Brushes.White, g01.VisibleClipBounds)
            g01.Dispose()
            図特性図.Instance.PictureBox5.Image = bmp01

            Dim bmp02 As System.Drawing.Bitmap
            Dim g02 As System.Drawing.Graphics
            bmp02 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox6.Width, 図特性図.Instance.PictureBox6.Height)
            g02 = System.Drawing.Graphics.FromImage(bmp02)
            g02.FillRectangle(Brushes.White, g02.VisibleClipBounds)
            g02.Dispose()
            図特性図.Instance.PictureBox6.Image = bmp02

            Dim bmp03 As System.Drawing.Bitmap
            Dim g03 As System.Drawing.Graphics
            bmp03 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox7.Width, 図特性図.Instance.PictureBox7.Height)
            g03 = System.Drawing.Graphics.FromImage(bmp03)
            g03.FillRectangle(Brushes.White, g03.VisibleClipBounds)
            g03.Dispose()
            図特性図.Instance.PictureBox7.Image = bmp03

            Dim bmp04 As System.Drawing.Bitmap
            Dim g04 As System.Drawing.Graphics
            bmp04 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox8.Width, 図特性図.Instance.PictureBox8.Height)
            g04 = System.Drawing.Graphics.FromImage(bmp04)
            g04.FillRectangle(Brushes.White, g04.VisibleClipBounds)
            g04.Dispose()
            図特性図.Instance.PictureBox8.Image = bmp04


            ' PictureBox1 to PictureBox4 of 図特性図 follow PictureBox5 to PictureBox8, each with a
            ' separate white bitmap.
            Dim bmp001 As System.Drawing.Bitmap
            Dim g001 As System.Drawing.Graphics
            bmp001 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox1.Width, 図特性図.Instance.PictureBox1.Height)
            g001 = System.Drawing.Graphics.FromImage(bmp001)
            g001.FillRectangle(Brushes.White, g001.VisibleClipBounds)
            g001.Dispose()
            図特性図.Instance.PictureBox1.Image = bmp001

            Dim bmp002 As System.Drawing.Bitmap
            Dim g002 As System.Drawing.Graphics
            bmp002 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox2.Width, 図特性図.Instance.PictureBox2.Height)
            g002 = System.Drawing.Graphics.FromImage(bmp002)
            g002.FillRectangle(Brushes.White, g002.VisibleClipBounds)
            g002.Dispose()
            図特性図.Instance.PictureBox2.Image = bmp002

            Dim bmp003 As System.Drawing.Bitmap
            Dim g003 As System.Drawing.Graphics
            bmp003 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox3.Width, 図特性図.Instance.PictureBox3.Height)
            g003 = System.Drawing.Graphics.FromImage(bmp003)
            g003.FillRectangle(Brushes.White, g003.VisibleClipBounds)
            g003.Dispose()
            図特性図.Instance.PictureBox3.Image = bmp003

            Dim bmp004 As System.Drawing.Bitmap
            Dim g004 As System.Drawing.Graphics
            bmp004 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox4.Width, 図特性図.Instance.PictureBox4.Height)
            g004 = System.Drawing.Graphics.FromImage(bmp004)
            g004.FillRectangle(Brushes.White, g004.VisibleClipBounds)
            g004.Dispose()
            図特性図.Instance.PictureBox4.Image = bmp004

            ' PictureBox11 and PictureBox12 are cleared before PictureBox9 and PictureBox10; the
            ' order does not matter.
            Dim bmp011 As System.Drawing.Bitmap
            Dim g011 As System.Drawing.Graphics
            bmp011 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox11.Width, 図特性図.Instance.PictureBox11.Height)
            g011 = System.Drawing.Graphics.FromImage(bmp011)
            g011.FillRectangle(Brushes.White, g011.VisibleClipBounds)
            g011.Dispose()
            図特性図.Instance.PictureBox11.Image = bmp011

            Dim bmp012 As System.Drawing.Bitmap
            Dim g012 As System.Drawing.Graphics
            bmp012 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox12.Width, 図特性図.Instance.PictureBox12.Height)
            g012 = System.Drawing.Graphics.FromImage(bmp012)
            g012.FillRectangle(Brushes.White, g012.VisibleClipBounds)
            g012.Dispose()
            図特性図.Instance.PictureBox12.Image = bmp012


            Dim bmp009 As System.Drawing.Bitmap
            Dim g009 As System.Drawing.Graphics
            bmp009 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox9.Width, 図特性図.Instance.PictureBox9.Height)
            g009 = System.Drawing.Graphics.FromImage(bmp009)
            g009.FillRectangle(Brushes.White, g009.VisibleClipBounds)
            g009.Dispose()
            図特性図.Instance.PictureBox9.Image = bmp009

            Dim bmp010 As System.Drawing.Bitmap
            Dim g010 As System.Drawing.Graphics
            bmp010 = New System.Drawing.Bitmap(図特性図.Instance.PictureBox10.Width, 図特性図.Instance.PictureBox10.Height)
            g010 = System.Drawing.Graphics.FromImage(bmp010)
            g010.FillRectangle(Brushes.White, g010.VisibleClipBounds)
            g010.Dispose()
            図特性図.Instance.PictureBox10.Image = bmp010


        End If


        ' The 解析動画 and 解析立体 pictures are cleared only when neither RadioButton8 nor RadioButton7
        ' is selected; in either of those modes they are left as they are.
        If MDIParent1.RadioButton8.Checked Or MDIParent1.RadioButton7.Checked Then
        Else
            Dim bmp104 As System.Drawing.Bitmap
            Dim g104 As System.Drawing.Graphics
            ' PictureBox4 of 解析動画 gets a white bitmap of its own size.
            bmp104 = New System.Drawing.Bitmap(解析動画.Instance.PictureBox4.Width, 解析動画.Instance.PictureBox4.Height)
            g104 = System.Drawing.Graphics.FromImage(bmp104)
            g104.FillRectangle(Brushes.White, g104.VisibleClipBounds)
            g104.Dispose()
            解析動画.Instance.PictureBox4.Image = bmp104

            ' PictureBox3 of 解析立体 is cleared the same way.
            Dim bmp030 As System.Drawing.Bitmap
            Dim g030 As System.Drawing.Graphics
            bmp030 = New System.Drawing.Bitmap(解析立体.Instance.PictureBox3.Width, 解析立体.Instance.PictureBox3.Height)
            g030 = System.Drawing.Graphics.FromImage(bmp030)
            g030.FillRectangle(Brushes.White, g030.VisibleClipBounds)
            g030.Dispose()
            解析立体.Instance.PictureBox3.Image = bmp030

            ' PictureBox4 of 解析立体 is the last picture cleared. The three control calls after this
            ' block run in every mode, after all the enable, visibility and text changes above.
            Dim bmp040 As System.Drawing.Bitmap
            Dim g040 As System.Drawing.Graphics
            bmp040 = New System.Drawing.Bitmap(解析立体.Instance.PictureBox4.Width, 解析立体.Instance.PictureBox4.Height)
            g040 = System.Drawing.Graphics.FromImage(bmp040)
            g040.FillRectangle(Brushes.White, g040.VisibleClipBounds)
            g040.Dispose()
            解析立体.Instance.PictureBox4.Image = bmp040

        End If

        設計基本諸元設計.Instance.基本諸元設計確定コントロール()
        設計諸元設計.Instance.主要諸元コントロール()
        設計諸元設計.Instance.諸元コントロール()

    End Sub

End Class
