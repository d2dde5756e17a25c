' Stand-in for W7MPCL's MyClsIcon, which asks the Windows shell for the icon at an index of a
' file, sized for the screen's DPI. Here the icon is a .ico file itself, else the file's associated
' icon, else a blank icon, at the system's icon size; a missing file gives the blank icon.
Public Class MyClsIcon

    Public Shared Function ExtractIconsByDPI(ByVal file As String, ByVal index As Integer) As Icon
        Dim size = SystemInformation.IconSize
        If System.IO.File.Exists(file) Then
            If System.IO.Path.GetExtension(file).ToLower() = ".ico" Then Return New Icon(file, size)
            Dim associated = Icon.ExtractAssociatedIcon(file)
            If associated IsNot Nothing Then Return New Icon(associated, size)
        End If
        Return Icon.FromHandle(New Bitmap(size.Width, size.Height).GetHicon())
    End Function

End Class
