' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.FileListBox (the VB6 compatibility library is
' not to be had here): a list box over System.IO of the files in a folder that fit a pattern, with the
' members the program calls (Path, Pattern, FileName; SelectedValueChanged comes from ListBox).
Imports System.IO

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Class FileListBox
        Inherits ListBox

        Private Folder As String = ""
        Private Filter As String = "*.*"

        ''' <summary>The folder whose files are listed.</summary>
        Public Property Path As String
            Get
                Return Folder
            End Get
            Set(value As String)
                Dim f = IO.Path.GetFullPath(LocalPath(value))
                If Not Directory.Exists(f) Then Throw New DirectoryNotFoundException("Path not found: " & value)
                Folder = f
                Fill()
            End Set
        End Property

        ''' <summary>The pattern the listed files fit, e.g. "*.bak".</summary>
        Public Property Pattern As String
            Get
                Return Filter
            End Get
            Set(value As String)
                Filter = If(value = "", "*.*", value)
                Fill()
            End Set
        End Property

        ''' <summary>The selected file's name, without its folder.</summary>
        Public ReadOnly Property FileName As String
            Get
                Return If(SelectedItem Is Nothing, "", CStr(SelectedItem))
            End Get
        End Property

        Private Sub Fill()
            Items.Clear()
            If Folder = "" Then Exit Sub
            For Each f In Directory.GetFiles(Folder, Filter).OrderBy(Function(x) x)
                Items.Add(IO.Path.GetFileName(f))
            Next
        End Sub
    End Class
End Namespace
