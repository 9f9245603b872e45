Imports System.Net

''' <summary>
''' The signed-in session's settings that MainAqar's start reads: the user's permission text, the
''' online trial flags, the program's version code, and the network time. The network time comes
''' from the Date header of the update server named in AppIni [Setting] TimeServer; with no server
''' or no network it throws, as an offline machine does.
''' </summary>
Public Module SettForm
    Public SignAqar As String = ""
    Public ActiveOnline As Boolean = True
    Public CheckOnline As Boolean = AppIni.GetInteger("Setting", "ChkUpdate", 1) <> 0
    Public CkUpd As String = ""
    Public Verdate As Date = Today
    Public VerFdate As Date = Today

    ''' <summary>The program version as one number, e.g. 1.0.0.0 gives 1000.</summary>
    Public ReadOnly Property VerCode As Integer
        Get
            Return CInt(Replace(My.Application.Info.Version.ToString, ".", ""))
        End Get
    End Property

    Public Function GetDateNet(utc As Boolean) As Date
        Dim request As HttpWebRequest = CType(WebRequest.Create(AppIni.GetString("Setting", "TimeServer", "")), HttpWebRequest)
        request.Method = "HEAD"
        request.Timeout = 5000
        Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
            Dim serverTime As Date = Date.Parse(response.Headers("Date"), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.AdjustToUniversal)
            Return If(utc, serverTime, serverTime.ToLocalTime())
        End Using
    End Function

    Public Function UpToDateTimeNet(utc As Boolean) As Date
        Return GetDateNet(utc)
    End Function
End Module
