Imports System.IO
Imports System.Text

''' <summary>
''' An ini file of [section] and key=value lines, read and written the way the program's callers use
''' it: GetString/GetInteger with a default, WriteString/WriteInteger/WriteBoolean. Sections and keys
''' match without regard to case. The file and its folder are made on the first write.
''' </summary>
Public Class IniFile
    Private ReadOnly FilePath As String
    ''' <summary>
    ''' Shared by every instance, so reads and writes from all IniFile objects in the process run
    ''' one at a time, even when they point at different files.
    ''' </summary>
    Private Shared ReadOnly FileLock As New Object

    Public Sub New(path As String)
        FilePath = path.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Sub

    ''' <summary>
    ''' Rereads the whole file on each call; a missing file, section or key returns defaultValue.
    ''' </summary>
    Public Function GetString(section As String, key As String, defaultValue As String) As String
        SyncLock FileLock
            Dim lines As List(Of String) = ReadLines()
            Dim index As Integer = FindKey(lines, section, key)
            If index < 0 Then Return defaultValue
            Dim line As String = lines(index)
            ' Takes everything after the first equals sign, trimmed, so "Name = a=b " gives "a=b".
            Return line.Substring(line.IndexOf("="c) + 1).Trim()
        End SyncLock
    End Function

    Public Function GetInteger(section As String, key As String, defaultValue As Integer) As Integer
        Dim number As Integer
        ' A missing key gives an empty string, which fails TryParse, so it falls back to
        ' defaultValue just like a non-numeric value such as "1.5".
        If Integer.TryParse(GetString(section, key, ""), number) Then Return number
        Return defaultValue
    End Function

    Public Sub WriteString(section As String, key As String, value As String)
        SyncLock FileLock
            Dim lines As List(Of String) = ReadLines()
            Dim entry As String = key & "=" & If(value, "")
            Dim index As Integer = FindKey(lines, section, key)
            ' Replacing the line rewrites it as key=value with the key as passed, so the file's
            ' original key casing and spacing are lost.
            If index >= 0 Then
                lines(index) = entry
            Else
                Dim sectionLine As Integer = FindSection(lines, section)
                If sectionLine < 0 Then
                    lines.Add("[" & section & "]")
                    lines.Add(entry)
                Else
                    Dim insertAt As Integer = sectionLine + 1
                    ' Walks to the next section header so the entry lands at the end of its
                    ' section; for "[A]", "x=1", "[B]" the scan stops at 2 and inserts there.
                    While insertAt < lines.Count AndAlso Not lines(insertAt).TrimStart().StartsWith("[")
                        insertAt += 1
                    End While
                    lines.Insert(insertAt, entry)
                End If
            End If
            Dim folder As String = Path.GetDirectoryName(FilePath)
            If folder <> "" AndAlso Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
            File.WriteAllLines(FilePath, lines, Encoding.UTF8)
        End SyncLock
    End Sub

    Public Sub WriteInteger(section As String, key As String, value As Integer)
        WriteString(section, key, CStr(value))
    End Sub

    Public Sub WriteBoolean(section As String, key As String, value As Boolean)
        ' Stored as 1 or 0 so GetInteger can read it back.
        WriteString(section, key, If(value, "1", "0"))
    End Sub

    Private Function ReadLines() As List(Of String)
        ' A missing file reads as empty, so the first write creates it with just the new section.
        If Not File.Exists(FilePath) Then Return New List(Of String)
        Return New List(Of String)(File.ReadAllLines(FilePath, Encoding.UTF8))
    End Function

    Private Shared Function FindSection(lines As List(Of String), section As String) As Integer
        For i As Integer = 0 To lines.Count - 1
            ' The first matching header wins, so a later duplicate section is never read or
            ' written.
            If String.Equals(lines(i).Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    Private Shared Function FindKey(lines As List(Of String), section As String, key As String) As Integer
        Dim i As Integer = FindSection(lines, section)
        If i < 0 Then Return -1
        For i = i + 1 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") Then Exit For
            Dim equals As Integer = line.IndexOf("="c)
            ' Requiring equals > 0 skips lines with no key before the equals sign.
            If equals > 0 AndAlso String.Equals(line.Substring(0, equals).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function
End Class
