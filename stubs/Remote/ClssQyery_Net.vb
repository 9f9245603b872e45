' Stand-in for the vendor's remote database (ClssQyery_Net): the server that registers installs
' (table aqarmd) and publishes versions (table AqarUpdate). That server can't be had here, and like
' a licence server's stand-in it refuses every request: queries come back empty, statements answer
' "Error", numbers and text come back 0 and "". ClssQyery's members, same signatures.

''' <summary>The vendor's remote database, refusing as when unreachable.</summary>
Public Class ClssQyery_Net
    Private Const Refused As String = "Error remote database not reachable"

    Public Function RunQuery(sql As String, Optional threadOk As Boolean = False) As DataTable
        Return New DataTable
    End Function

    Public Function RunDml(sql As String, Optional threadOk As Boolean = False) As String
        Return Refused
    End Function

    Public Function IntFn(sql As String, Optional threadOk As Boolean = False) As Integer
        Return 0
    End Function

    Public Function TxtFn(sql As String, Optional threadOk As Boolean = False) As String
        Return ""
    End Function
End Class
