''' <summary>
''' Opened from the status bar's "File" label: the folder of the open database file and the files in
''' it, as a tree.
''' </summary>
Public Class TreeViw
    Inherits Form
    Private ReadOnly FileTree As New TreeView With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "File"
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(420, 360)
        Controls.Add(FileTree)
    End Sub

    Private Sub TreeViw_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FileTree.Nodes.Clear()
        Dim folder As String = IO.Path.GetDirectoryName(Conn.DataSource)
        If String.IsNullOrEmpty(folder) OrElse Not IO.Directory.Exists(folder) Then Return
        Dim root As TreeNode = FileTree.Nodes.Add(folder)
        For Each file As String In IO.Directory.GetFiles(folder)
            root.Nodes.Add(IO.Path.GetFileName(file))
        Next
        root.Expand()
    End Sub
End Class
