' Runs SQL through a single OleDbCommand bound to DataModule.Connection, with one helper each for
' DML, selects into a table, and scalar string and integer results. Each public function stores
' its SQL in a private field and runs a parameterless core method, either directly or inside a
' modal WaitForm. The core opens the connection, executes, closes it in Finally, and writes its
' result to Txt, Tbl or intgr, which the function then returns. Because the command and the result
' fields are shared, calls on one instance must not overlap.
Imports System.Data.OleDb

Public Class WorkTable
    ''' <summary>
    ''' Parameters left on Cmd go out with the next statement; InsrtOP relies on this and clears
    ''' them afterwards.
    ''' </summary>
    Public Cmd As New OleDbCommand
    Public Pos As Integer
    ''' <summary>
    ''' RunQuery reuses this table by resetting and reloading it, so a caller that holds the
    ''' returned table sees its contents replaced by the next query.
    ''' </summary>
    Public Tbl As New DataTable
    Public DRow As DataRow
    Public intgr As Integer
    Public Txt, Fun_Str As String
    ''' <summary>The wait dialog runs the work only on Windows 8 and later.</summary>
    Public Shared ClassOS_win8 As Boolean = Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version >= New Version(6, 2)
    ''' <summary>
    ''' Read through Cmd, so reassigning Cmd.Connection redirects every helper.
    ''' </summary>
    Private ReadOnly Property Connection As OleDbConnection
        Get
            Return Cmd.Connection
        End Get
    End Property
    Public Sub New()
        Cmd.Connection = DataModule.Connection
    End Sub

    ''' <summary>
    ''' The seven positional "?" parameters must follow the column order of the INSERT. Every value,
    ''' including Now, is sent as a string, and Finally clears the parameters even when the insert
    ''' fails.
    ''' </summary>
    Public Sub InsrtOP(ByVal Nomt As Integer, ByVal Typ As String, ByVal Cption As String, ByVal Bayan As String, ByVal Botun As String)
        Cmd.Parameters.Clear()
        Cmd.Parameters.AddWithValue("?", CStr(DataModule.LoginUser))
        Cmd.Parameters.AddWithValue("?", CStr(DataModule.LookupName(Nomt, 0)))
        Cmd.Parameters.AddWithValue("?", CStr(Now))
        Cmd.Parameters.AddWithValue("?", CStr(Typ))
        Cmd.Parameters.AddWithValue("?", CStr(Cption))
        Cmd.Parameters.AddWithValue("?", CStr(Bayan))
        Cmd.Parameters.AddWithValue("?", CStr(Botun))
        Try
            RunDml("INSERT INTO Operetiones (User_Name,No_name , time_op, type_op, caption_op, Bayan_op, Botuns) VALUES (?, ?, ?, ?, ?, ?, ?)", False)
        Finally
            Cmd.Parameters.Clear()
        End Try
    End Sub

#Region "* RunDml  :: Insert - Update - Delete *"
    Private Stml As String
    Private Sub RunDmlCore()
        Try
            Cmd.CommandText = Stml
            ' A closing Finally runs even on failure; only an OleDbException is turned into an
            ' "Error" text, and other exceptions reach RunDml, which then returns Txt still empty.
            Connection.Open()
            Cmd.ExecuteNonQuery()
            Txt = "Record(s) Updated"
        Catch delA As Data.OleDb.OleDbException
            Txt = "Error" + delA.Message
        Finally
            Connection.Close()
        End Try
    End Sub
    Public Function RunDml(ByVal Stml As String, Optional ByVal thread_ok As Boolean = False) As String
        Try
            Me.Stml = Stml
            ' Txt is cleared first so the returned text belongs to this call.
            Txt = "" : If thread_ok And ClassOS_win8 Then
                Using WaitForm As New WaitForm(AddressOf RunDmlCore)
                    WaitForm.ShowDialog()
                End Using
            Else
                RunDmlCore()
            End If
            Return Txt
        Catch ex As Exception
            Return Txt
        End Try
    End Function
#End Region

#Region "* RunQuery  :: Select *"
    Private Str_Q As String
    Private Sub RunQueryCore()
        Try
            Cmd.CommandText = Str_Q
            Connection.Open()
            ' Reset drops the columns as well as the rows, so a query with a different schema
            ' loads cleanly.
            Tbl.Reset()
            Tbl.Load(Cmd.ExecuteReader)
        Catch delf As OleDb.OleDbException
            ' On an OleDb error a new empty table takes the place of Tbl, and any reference a
            ' caller kept to the old table is left unchanged.
            Tbl = New DataTable
        Finally
            Connection.Close()
        End Try
    End Sub
    Public Function RunQuery(ByVal Str_Q As String, Optional ByVal thread_ok As Boolean = False) As DataTable
        Try
            Me.Str_Q = Str_Q
            If thread_ok And ClassOS_win8 Then
                Using WaitForm As New WaitForm(AddressOf RunQueryCore)
                    WaitForm.ShowDialog()
                End Using
            Else
                RunQueryCore()
            End If
            Return Tbl
        Catch delq As OleDb.OleDbException
            Return Tbl
        End Try
    End Function
#End Region

#Region "* TxtFun  :: Function String *"
    Private Selct As String
    Private Sub Cmd_String()
        Try
            Cmd.CommandType = CommandType.Text
            Cmd.CommandText = Selct
            Connection.Open()
            ' A DBNull result becomes an empty string; any other value is implicitly converted to
            ' String.
            If IsDBNull(Cmd.ExecuteScalar) Then
                Txt = ""
            Else
                Txt = Cmd.ExecuteScalar
            End If
        Catch delm As OleDb.OleDbException
            Txt = ""
        Finally
            Connection.Close()
        End Try
    End Sub
    Public Function TxtFn(ByVal Selct As String, Optional ByVal thread_ok As Boolean = False) As String
        Try
            Me.Selct = Selct
            Txt = ""
            If thread_ok And ClassOS_win8 Then
                Using WaitForm As New WaitForm(AddressOf Cmd_String)
                    WaitForm.ShowDialog()
                End Using
            Else
                Cmd_String()
            End If
            Return Txt
        Catch err As Exception
            Return Txt
        End Try
    End Function
#End Region

#Region "* IntFun  :: Function Integer *"
    Private Selct_int As String
    Private Sub INT_FUN()
        Try
            Cmd.CommandType = CommandType.Text
            Cmd.CommandText = Selct_int
            Connection.Open()
            ' A DBNull result becomes 0; any other value is implicitly converted to Integer.
            If IsDBNull(Cmd.ExecuteScalar) = True Then
                intgr = 0
            Else
                intgr = Cmd.ExecuteScalar
            End If
        Catch delx As OleDb.OleDbException
            intgr = 0
        Finally
            Connection.Close()
        End Try
    End Sub
    Public Function IntFn(ByVal Selct_int As String, Optional ByVal thread_ok As Boolean = False) As Integer
        Try
            Me.Selct_int = Selct_int
            ' intgr is reset so a failed call returns 0 rather than the previous result.
            intgr = 0 : If thread_ok And ClassOS_win8 Then
                Using WaitForm As New WaitForm(AddressOf INT_FUN)
                    WaitForm.ShowDialog()
                End Using
            Else
                INT_FUN()
            End If
            Return intgr
        Catch errr As OleDbException
            Return intgr
        End Try
    End Function
#End Region
End Class
