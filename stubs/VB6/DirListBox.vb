' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.DirListBox (the VB6 compatibility library is
' not to be had here): a list box over System.IO showing a folder's parent and subfolders, with the
' members the program calls (Path, Change). A double click opens the folder under the cursor.
Imports System.IO

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Class DirListBox
        Inherits ListBox

        Private Current As String = ""

        ''' <summary>Raised when Path changes.</summary>
        Public Event Change As EventHandler

        ''' <summary>The folder shown; a folder that does not exist is refused ("Path not found").</summary>
        Public Property Path As String
            Get
                Return Current
            End Get
            Set(value As String)
                Dim folder = IO.Path.GetFullPath(LocalPath(value))
                If Not Directory.Exists(folder) Then Throw New DirectoryNotFoundException("Path not found: " & value)
                Items.Clear()
                Dim parent = Directory.GetParent(folder)
                If parent IsNot Nothing Then Items.Add(parent.FullName)
                Items.Add(folder)
                For Each d In Directory.GetDirectories(folder).OrderBy(Function(x) x)
                    Items.Add(d)
                Next
                If folder <> Current Then
                    Current = folder
                    RaiseEvent Change(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            If SelectedItem IsNot Nothing Then Path = CStr(SelectedItem)
        End Sub
    End Class
End Namespace
