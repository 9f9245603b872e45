' Part of the stand-in for the VB6 compatibility DriveListBox, DirListBox and FileListBox: a Windows
' path from the program ("C:\Data") made local. Where the machine has no drive letters, a drive
' letter names the file system's root.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Friend Module VB6Paths
        Friend Function LocalPath(value As String) As String
            Dim p = If(value, "").Replace("\"c, IO.Path.DirectorySeparatorChar)
            If IO.Path.DirectorySeparatorChar = "/"c AndAlso p.Length >= 2 AndAlso p(1) = ":"c AndAlso Char.IsLetter(p(0)) Then p = "/" & p.Substring(2).TrimStart("/"c)
            Return p
        End Function
    End Module
End Namespace
