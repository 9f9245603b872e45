' Stand-in for the COM server Scripting.FileSystemObject (Windows Script Runtime; COM is not to be had
' here). CreateObject("Scripting.FileSystemObject") makes this class through its ProgId. Only the
' member the program calls: Drives, the machine's drives over System.IO, each with its Name.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Global.StandIn.Scripting
    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        ''' <summary>The drives of this machine. The program passes ("Drives", 1); FileSystemObject's Drives takes no arguments, so they select nothing.</summary>
        Public Function Drives(Optional kind As Object = Nothing, Optional index As Object = Nothing) As List(Of FsoDrive)
            Return DriveInfo.GetDrives().Select(Function(d) New FsoDrive(d.Name)).ToList()
        End Function
    End Class

    Public Class FsoDrive
        Public ReadOnly Property Name As String
        Friend Sub New(driveName As String)
            Name = driveName
        End Sub
    End Class
End Namespace
