''' <summary>
''' A form with no controls of its own: ホーム's mode 44 creates it and calls データ変換コントロール
''' (HomeDetailSettings2Form.RadioButton21, gear 1) or データ変換コントロールＢ (RadioButton18,
''' gear 2). Each converts a saved tooth-surface data file into a DXF drawing and shows it.
''' </summary>
Public Class 解析データ変換
    Inherits System.Windows.Forms.Form

    Public Shared Function GetExeAppPath() As String
        Dim myAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If myAssembly Is Nothing Then
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(myAssembly.Location)
    End Function

    Sub データ変換コントロール()
        データ変換("歯面１", AddressOf 図解析図.Instance.線画)
        図解析図.Instance.Refresh()
    End Sub

    Sub データ変換コントロールＢ()
        データ変換("歯面２", AddressOf 図解析図.Instance.線画Ｂ)
        図解析図.Instance.Refresh()
    End Sub

    ''' <summary>
    ''' Asks for the data file to convert (in User\歯面１外形データ or …織面データ, as 歯面1入力 does)
    ''' and for the DXF file to write; a cancel ends the conversion. Each pair of consecutive points
    ''' of the file (fields 8, 10 and 12) becomes a LINE entity and is drawn with 線. Rows coded 0 or
    ''' 2 break a line, 11 starts one, and 9 ends the data.
    ''' </summary>
    Sub データ変換(ByVal 歯面 As String, ByVal 線 As Action(Of Double()))
        Dim ofd As New OpenFileDialog()
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked Then
            ofd.InitialDirectory = GetExeAppPath() & "\User\" & 歯面 & "外形データ"
        Else
            ofd.InitialDirectory = GetExeAppPath() & "\User\" & 歯面 & "織面データ"
        End If
        ofd.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
        If ofd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Dim sfd As New SaveFileDialog()
        sfd.InitialDirectory = ofd.InitialDirectory
        sfd.Filter = "DXF ファイル (*.dxf)|*.dxf|すべてのファイル (*.*)|*.*"
        If sfd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Dim inv As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
        Dim dxf As New System.Text.StringBuilder("0" & vbLf & "SECTION" & vbLf & "2" & vbLf & "ENTITIES" & vbLf)
        Dim 前() As Double = Nothing
        For Each buf As String In System.IO.File.ReadAllLines(ofd.FileName, System.Text.Encoding.GetEncoding("Shift_JIS"))
            Dim strary As String() = Split(buf, ",")
            If strary.Length < 13 Then Continue For
            Dim データ名称 As Double = Val(strary(2))
            If データ名称 = 9 Then Exit For
            If データ名称 = 0 Or データ名称 = 2 Then
                前 = Nothing
                Continue For
            End If
            Dim 点() As Double = {CDbl(strary(8)), CDbl(strary(10)), CDbl(strary(12))}
            If 前 IsNot Nothing And データ名称 <> 11 Then
                dxf.Append("0" & vbLf & "LINE" & vbLf & "8" & vbLf & "0" & vbLf)
                For j = 0 To 2
                    dxf.Append((10 + 10 * j).ToString() & vbLf & 前(j).ToString(inv) & vbLf)
                Next
                For j = 0 To 2
                    dxf.Append((11 + 10 * j).ToString() & vbLf & 点(j).ToString(inv) & vbLf)
                Next
                Dim dta(45) As Double
                dta(0) = 点(0) : dta(1) = 点(1) : dta(2) = 点(2)
                dta(3) = 前(0) : dta(4) = 前(1) : dta(5) = 前(2)
                dta(7) = 1 : dta(8) = 1
                線(dta)
            End If
            前 = 点
        Next
        dxf.Append("0" & vbLf & "ENDSEC" & vbLf & "0" & vbLf & "EOF" & vbLf)
        System.IO.File.WriteAllText(sfd.FileName, dxf.ToString(), System.Text.Encoding.ASCII)
    End Sub

End Class
