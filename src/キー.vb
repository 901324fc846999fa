Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Shows a key-entry dialog that checks the typed key against an expected value picked by radio
''' buttons on the main MDI form. On a match, it writes the user id and the entered key as two
''' comma-separated records into a text file under the executable's folder, then shows the main
''' form. A shared Instance property hands out one live copy of the form, and the load handler and
''' button handlers reach their controls through it. Other buttons open the contract form or quit
''' the application.
''' </summary>
Public Class キー

    ''' <summary>
    ''' Cached form returned by Instance; it is replaced once the form has been closed and disposed.
    ''' </summary>
    Private Shared _instance As キー
    Public Shared ReadOnly Property Instance() As キー
        Get
            ' Disposed forms cannot be shown again, so a fresh default instance is fetched instead
            ' of returning the old one.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.キー

            End If
            Return _instance
        End Get

    End Property

    ''' <summary>
    ''' Returns an empty string when there is no entry assembly, so a caller's path then starts at
    ''' the root of the current drive, e.g. "\System\System Data.txt".
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim assm As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If assm Is Nothing Then
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(assm.Location)
    End Function
    Private Sub キー_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The prompt label is reworded for one licence choice, hidden entirely for another, and
        ' the second label is always hidden.
        If MDIParent1.RadioButton9.Checked = True Then
            キー.Instance.Label3.Text = "キー「 a 」を入力ください"
        End If

        キー.Instance.Label4.Enabled = False
        キー.Instance.Label4.Visible = False

        If MDIParent1.RadioButton22.Checked = True Then
            キー.Instance.Label3.Enabled = False
            キー.Instance.Label3.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Opens the contract form before closing this dialog, so the user goes back there instead of
    ''' ending on no form.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        契約書.Instance.Show()
        Close()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Dim array As String()
        Dim key, key1, key2, key3, strid As String
        Dim strJoin As String
        Dim encode As Encoding
        Dim filePath As String
        Dim reader As IO.StreamWriter
        Dim reader1 As IO.StreamWriter

        strid = キー.Instance.TextBox1.Text 'userid
        key3 = キー.Instance.TextBox2.Text

        ' The length is kept in a String and compared with 24 through implicit conversion to a
        ' number.
        key2 = Len(key3)

        ' Entries of 24 or more characters are cut to 24 and have positions 2, 5, 9 and 15
        ' overwritten, so those positions never affect the match; e.g. a 30-character entry keeps
        ' its first 24 characters with those four replaced. Shorter entries are compared
        ' unchanged.
        If 24 <= key2 Then
            key1 = Strings.Left(key3, 24)
            Mid(key1, 2, 1) = "7"
            Mid(key1, 5, 1) = "h"
            Mid(key1, 9, 1) = "b"
            Mid(key1, 15, 1) = "z"
        End If

        If key2 < 24 Then
            key1 = key3
        End If


        ' Default expected key; each later check overrides it, so the last checked radio button
        ' tested wins.
        key = "a7sth33fbkl3fhzlidklmmlk"

        If MDIParent1.RadioButton8.Checked = True Then
            key = "c7klh24fbmn5qszjiertzagf"
        End If

        If MDIParent1.RadioButton7.Checked = True Then
            key = "b7tth33fbkl3hfzlkpkldmli"
        End If

        If MDIParent1.RadioButton9.Checked = True Then
            key = "k7jhhpofblhxnbzkhsbn5cpg"
        End If

        If MDIParent1.RadioButton11.Checked = True Then
            key = "b7tth33fbkl3hfzlkpkldmli"
        End If

        ' Only a match writes the file and opens the main form; otherwise the dialog stays open
        ' with nothing changed.
        If key1 = key Or key1 = "a" Then ' a :TEST
            encode = System.Text.Encoding.GetEncoding("Shift_JIS")
            filePath = GetExeAppPath() & "\" & "System" & "\" & "System Data.txt"
            ' False truncates any existing file, so the file always holds exactly the two records
            ' written here.
            reader1 = New IO.StreamWriter(filePath, False, encode)

            ' Fifty fields, so each record joins to one value followed by 49 commas.
            array = New String(0 To 49) {}
            array(0) = strid
            array(1) = ""
            array(2) = ""
            array(3) = ""
            array(4) = ""
            array(5) = ""
            array(6) = ""
            array(7) = ""
            array(8) = ""
            array(9) = ""

            array(10) = ""
            array(11) = ""
            array(12) = ""
            array(13) = ""
            array(14) = ""
            array(15) = ""
            array(16) = ""
            array(17) = ""
            array(18) = ""
            array(19) = ""

            array(20) = ""
            array(21) = ""
            array(22) = ""
            array(23) = ""
            array(24) = ""
            array(25) = ""
            array(26) = ""
            array(27) = ""
            array(28) = ""
            array(29) = ""

            array(30) = ""
            array(31) = ""
            array(32) = ""
            array(33) = ""
            array(34) = ""
            array(35) = ""
            array(36) = ""
            array(37) = ""
            array(38) = ""
            array(39) = ""


            array(40) = ""
            array(41) = ""
            array(42) = ""
            array(43) = ""
            array(44) = ""
            array(45) = ""
            array(46) = ""
            array(47) = ""
            array(48) = ""
            array(49) = ""

            strJoin = String.Join(",", array)
            reader1.WriteLine(strJoin)
            reader1.Close()

            ' Reopened in append mode so the second record follows the first.
            reader = New IO.StreamWriter(filePath, True, encode)

            array = New String(0 To 49) {}
            ' The raw entered text is stored, not the truncated and overwritten comparison value.
            array(0) = key3
            array(1) = ""
            array(2) = ""
            array(3) = ""
            array(4) = ""
            array(5) = ""
            array(6) = ""
            array(7) = ""
            array(8) = ""
            array(9) = ""

            array(10) = ""
            array(11) = ""
            array(12) = ""
            array(13) = ""
            array(14) = ""
            array(15) = ""
            array(16) = ""
            array(17) = ""
            array(18) = ""
            array(19) = ""

            array(20) = ""
            array(21) = ""
            array(22) = ""
            array(23) = ""
            array(24) = ""
            array(25) = ""
            array(26) = ""
            array(27) = ""
            array(28) = ""
            array(29) = ""

            array(30) = ""
            array(31) = ""
            array(32) = ""
            array(33) = ""
            array(34) = ""
            array(35) = ""
            array(36) = ""
            array(37) = ""
            array(38) = ""
            array(39) = ""


            array(40) = ""
            array(41) = ""
            array(42) = ""
            array(43) = ""
            array(44) = ""
            array(45) = ""
            array(46) = ""
            array(47) = ""
            array(48) = ""
            array(49) = ""

            strJoin = String.Join(",", array)
            reader.WriteLine(strJoin)
            reader.Close()

            ' The splash form is pushed behind the main form before this dialog closes.
            MDIParent1.Show()
            frmSplash.Instance.SendToBack()
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Ends the whole application, not just this dialog.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Application.Exit()

    End Sub
End Class
