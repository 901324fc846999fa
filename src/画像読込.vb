''' <summary>
''' The forms load their pictures with Image.FromFile or Bitmap.FromFile and a path written with
''' backslashes (GetExeAppPath() &amp; "\System\画像\…"). These two names stand in the root
''' namespace, so such calls find them before the project's System.Drawing import; as type names
''' (As Image, New Bitmap) Image and Bitmap still mean System.Drawing. On Windows the path goes on
''' unchanged; elsewhere GDI+ is given it with the system's separator, which it needs to open it.
''' </summary>
Friend Module 画像読込
    Friend ReadOnly Image, Bitmap As New 画像ファイル

    Friend Class 画像ファイル
        Friend Function FromFile(filename As String) As System.Drawing.Image
            Return System.Drawing.Image.FromFile(filename.Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Function
    End Class
End Module
