Imports System.Data.OleDb

''' <summary>
''' The program's one database connection, and the user who signed in. WorkTable's commands run on
''' Connection; its ConnectionString is set when the start opens the database.
''' </summary>
Public Module DataModule
    Public Property Connection As OleDbConnection = New OleDbConnection()
    Public LoginUser As String = ""
    Public LoginUserNo As Integer
    Public ControlColorDark As Color = SystemColors.ControlDark

    ''' <summary>
    ''' The name logged for a number in WorkTable.InsrtOP; no table of those names is known, so the
    ''' number stands for itself.
    ''' </summary>
    Public Function LookupName(number As Integer, kind As Integer) As String
        Return CStr(number)
    End Function
End Module
