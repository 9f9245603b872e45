' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.DriveListBox (the VB6 compatibility library is
' not to be had here): a drop-down list of the machine's drives over System.IO, with the members the
' program calls (Drive; SelectedValueChanged comes from ComboBox).
Imports System.IO

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            For Each d In DriveInfo.GetDrives()
                Items.Add(d.Name)
            Next
        End Sub

        ''' <summary>The selected drive; setting a path selects the drive it lies on.</summary>
        Public Property Drive As String
            Get
                Return CStr(SelectedItem)
            End Get
            Set(value As String)
                Dim root = Path.GetPathRoot(LocalPath(value))
                If root = "" Then Throw New IOException("Device unavailable")
                If Not Items.Contains(root) Then Items.Add(root)
                SelectedItem = root
            End Set
        End Property
    End Class
End Namespace
