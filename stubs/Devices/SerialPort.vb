' Stand-in for System.IO.Ports.SerialPort and the modem on it: there is no serial device or modem
' here, and Mono's SerialPort cannot open a pseudo-terminal. The port name, which the program reads
' from the ini setting ComSet/ComNam, names a file on this machine; what the program sends to the
' port (the dialler's "rcd tel …" command) is appended to that file.
Imports System.IO

Namespace Global.System.IO.Ports
    Public Class SerialPort
        Implements IDisposable

        Private _line As StreamWriter

        Public Sub New()
        End Sub

        Public Sub New(portName As String, baudRate As Integer)
            Me.PortName = portName
            Me.BaudRate = baudRate
        End Sub

        Public Property PortName As String = ""
        Public Property BaudRate As Integer = 9600

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return _line IsNot Nothing
            End Get
        End Property

        ''' <summary>Opens the file the port name names; an empty name fails as a missing port does.</summary>
        Public Sub Open()
            If PortName = "" Then Throw New IOException("The port name is not set (ComSet/ComNam).")
            _line = New StreamWriter(PortName, True) With {.AutoFlush = True}
        End Sub

        Public Sub Write(text As String)
            If _line Is Nothing Then Throw New InvalidOperationException("The port is closed.")
            _line.Write(text)
        End Sub

        Public Sub Close()
            If _line IsNot Nothing Then _line.Dispose()
            _line = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class
End Namespace
