' Sends a message built from a resource template to each row the list query returns, through
' SendSms or SendSmsWeb, and shows the run's progress and outcome on the form. SendMessages builds
' its query from SendFilter through MessageListSql. It sends to each row and writes each success
' back to Mlk. It keeps the shared counters, SendProgress, SendError and finally SendDone up to
' date. Timer2_Tick polls those fields to refresh the labels; once SendDone is set it swaps the
' live sent count for a database count and stops itself. SendFilter and SendType must be set
' before a run, and the link handlers reuse SendListSql and SendType to open row lists.
Imports System.Drawing.Imaging
Imports System.Management
Imports System.Security.Cryptography
Imports System.Text
Imports ExcelDataReader

Partial Public Class MainAqar
    Inherits System.Windows.Forms.Form

    Private MlkQry As New ClssQyery
    ''' <summary>
    ''' Holds the text RunDml returns for the last successful row's update; nothing in this file
    ''' reads it.
    ''' </summary>
    Private MlkResult As String
    ''' <summary>
    ''' Spliced straight into the Point clause by MessageListSql, so it must be text that still
    ''' forms valid SQL there; an empty string gives the unfiltered list.
    ''' </summary>
    Private SendFilter As String
    ''' <summary>
    ''' Only "sms" and "mailsp" choose a sending channel; any other value leaves the sending branch
    ''' unrun.
    ''' </summary>
    Private SendType As String

    ''' <summary>
    ''' Set only at the end of SendMessages, whether the loop finished or an exception was caught;
    ''' Timer2_Tick waits for it before it shows final counts.
    ''' </summary>
    Private SendDone As Boolean
    Private SendListSql As String
    Private SendProgress As String

    Private SendError As String
    ''' <summary>
    ''' ProcessedCount counts every row read, so it equals SentCount plus FailedCount for the rows
    ''' the loop reached.
    ''' </summary>
    Private ProcessedCount As Integer
    Private SentCount As Integer
    Private FailedCount As Integer

    Private Sub SendMessages()
        Try
            SendError = ""
            SendDone = False
            Dim Kdt11 As New DataTable
            Dim Kad11 As New OleDb.OleDbDataAdapter

            SendListSql = MessageListSql(SendFilter)
            SentCount = 0 : FailedCount = 0 : ProcessedCount = 0

            Dim My_mesg, str2mesg As String
            str2mesg = My.Resources.ResourceManager.GetString("My_mesg") ' My_mesg 
            Kad11.SelectCommand = New OleDb.OleDbCommand(SendListSql, Conn)
            Kad11.Fill(Kdt11)

            Dim ID_Love, Love_Fld As String : ID_Love = "" : Love_Fld = ""
            For Each Kar111 As DataRow In Kdt11.Rows
                ProcessedCount += 1
                My_mesg = str2mesg
                SendProgress = "TO:" & Kar111("Tel").ToString & " ID:" & Kar111("ID").ToString()
                ' Numbers of seven characters or fewer are counted as failed without a send
                ' attempt; for example "0912345" (7 characters) fails.
                If Kar111("Tel").ToString.Length > 7 Then
                    My_mesg = Replace(My_mesg, "|Mlk|", Kar111("Ms1").ToString)  ' Mlak
                    My_mesg = Replace(My_mesg, "|IDM|", Kar111("ID").ToString)  ' id
                    My_mesg = Replace(My_mesg, "|Mdn|", Kar111("Mo").ToString)  ' Mdn
                    ' Rit arrives as text already formatted by the query's FORMAT, and
                    ' FormatNumber parses it again and rounds it to no decimal places.
                    My_mesg = Replace(My_mesg, "|Amt|", FormatNumber(Kar111("Rit").ToString, 0))  ' Amt
                    My_mesg = Replace(My_mesg, "|Dat|", Kar111("Dat").ToString)  ' Dat
                    My_mesg = Replace(My_mesg, "|Slc|", Kar111("Slc").ToString)  ' slc
                    If SendType = "sms" Then
                        Love_Fld = "Sms1" : ID_Love = SendSms(Kar111("Tel").ToString, My_mesg)
                    ElseIf SendType = "mailsp" Then
                        Love_Fld = "Ms1" : ID_Love = SendSmsWeb(Kar111("Tel").ToString, My_mesg)
                    End If
                    ' Success needs an exact match, including the trailing space in the first
                    ' string; any other reply counts as a failure.
                    If ID_Love = "Sms Send Succefuly " Or ID_Love = "1" Then
                        SentCount += 1
                        ' The counter is rewritten from the value read when the list was loaded,
                        ' plus one. If Sms1 was 2 at load time, it becomes 3. DatSend takes the
                        ' row's Dat in the mm/dd/yyyy form that convert style 101 produces.
                        MlkResult = MlkQry.RunDml("update Mlk set " & Love_Fld & "=" & Kar111(Love_Fld).ToString & "+1,DatSend='" & Kar111("Dat").ToString & "' Where ID=" & Kar111("ID").ToString & "", False)
                    Else
                        FailedCount += 1
                    End If
                Else
                    FailedCount += 1
                End If
            Next
            SendDone = True

        Catch ex As Exception : SendDone = True : SendError = ex.Message
        End Try
    End Sub
    Private Function MessageCount(ByVal e As String) As Integer
        ' The argument sits between WorkYear and the DaysRemain text with no separator, so ""
        ' gives the base count and a column name such as "Sms1" narrows it; any failure yields 0.
        Try : Return MlkQry.IntFn("Qury.mlksudan where Point=" & WorkYear & e & DaysRemain("", AkodDays), False)
        Catch ex As Exception : Return 0
        End Try
    End Function
    Private Function MessageListSql(ByVal e As String) As String
        ' Only rows with Red=1 and a Dat in the current year are listed, in ascending ID order.
        ' Because the column list itself names Sms1, Ms1 and Alk, Contains checks on this text
        ' find those words whatever filter was used.
        Try : Return "declare @Dat as date set @Dat=getdate() Select ID,Ms1,Mo,Alk,Tel,FORMAT (Rit, '0,00') as 'Rit',convert(varchar,Dat,101) as Dat ,Red,DatSend,Sms1,Ms1,Slc From Mlk where Red=1 and year(Dat)=year(@Dat) and Point=" & WorkYear & e & DaysRemain("", AkodDays) & " Order By ID ASC"
        Catch ex As Exception : Return ""
        End Try
    End Function
    Private Sub Timer2_Tick(ByVal e As Object, ByVal n As System.EventArgs) Handles Timer2.Tick
        Try
            ' The run's kind (SendType) picks the label: the query text lists every channel's column.
            If SendType = "sms" Then
                SendReslt.Text = "SMS:" & ProcessedCount & " Cost: " & MessageCount("")
            ElseIf SendType = "mailsp" Then
                SendReslt.Text = "MLS:" & ProcessedCount & " Cost: " & MessageCount("")
            ElseIf SendListSql.Contains("Alk") Then
                SendReslt.Text = "TEL:" & ProcessedCount & " Cost: " & MessageCount("")
            ElseIf SendListSql.Contains("MasafLk") Then
                SendReslt.Text = "Msf:" & ProcessedCount & " Cost: " & MessageCount("")
            End If
            SendSucesTx.Text = SentCount : SendErrTx.Text = FailedCount : TxtMsg.Text = SendProgress
            ' After the run, the database count replaces the in-memory sent count. SendError is
            ' shown only when it is longer than two characters, and the timer then switches itself
            ' off.
            If SendDone Then
                If SendType = "sms" Then
                    SendSucesTx.Text = MessageCount("Sms1") : SendReslt.Text = "SMS:" & SendSucesTx.Text & " Cost: " & MessageCount("")
                ElseIf SendType = "mailsp" Then
                    SendSucesTx.Text = MessageCount("Ms1") : SendReslt.Text = "MLS:" & SendSucesTx.Text & " Cost: " & MessageCount("")
                ElseIf SendListSql.Contains("Alk") Then
                    SendSucesTx.Text = MessageCount("Alk") : SendReslt.Text = "TEL:" & SendSucesTx.Text & " Cost: " & MessageCount("")
                ElseIf SendListSql.Contains("MasafLk") Then
                    SendSucesTx.Text = MessageCount("MasafLk") : SendReslt.Text = "Msf:" & SendSucesTx.Text & " Cost: " & MessageCount("")
                End If
                If SendError.Length > 2 Then TxtMsg.Text = SendError
                WaitSend.Visible = False : Me.Timer2.Enabled = False
            End If
        Catch ex As Exception : Me.Timer2.Enabled = False : Beep()
        End Try
    End Sub
    ''' <summary>
    ''' Only swaps the visible panels; SendMessages reads nothing set here, so a run already under
    ''' way keeps going.
    ''' </summary>
    Private Sub ProgStop_LinkClicked(ByVal e As Object, ByVal n As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ProgStop.LinkClicked
        Try : Me.PnlViwe.Visible = True : Me.PnlSend.Visible = False
        Catch ex As Exception : Beep()
        End Try
    End Sub
    Private Sub SendErrTx_LinkClicked(ByVal e As Object, ByVal n As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SendErrTx.LinkClicked
        Try
            ' A list built by MessageListSql always contains Sms1, so this first branch is taken
            ' for it. If no run has happened yet, SendListSql is Nothing, Contains throws, and the
            ' Catch beeps.
            If SendListSql.Contains("Sms1") Then
                FormTitle = "ببيانات غير صحيحة  " : FormQuery = MessageListSql("") : ShowControl(New DofatTahsel)
            ElseIf SendListSql.Contains("Ms1") Then
                FormTitle = "ببيانات غير صحيحة  " : FormQuery = MessageListSql("") : ShowControl(New DofatTahsel)
            ElseIf SendListSql.Contains("Alk") Then
                FormTitle = "TEL:ا" : FormQuery = MessageListSql("") : ShowControl(New Mstagreen)
            ElseIf SendListSql.Contains("MasafLk") Then
                FormTitle = "TEL:ا" : FormQuery = MessageListSql("") : ShowControl(New Mstagreen)
            End If
        Catch ex As Exception : Beep()
        End Try
    End Sub
    ''' <summary>
    ''' Opens the list of those the run sent to: the run's kind (SendType) picks it, as in the timer.
    ''' </summary>
    Private Sub SendSucesTx_LinkClicked(ByVal e As Object, ByVal n As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SendSucesTx.LinkClicked
        Try
            If SendType = "sms" Then
                ' Passing the channel's column name narrows the list the same way
                ' MessageCount("Sms1") narrows the final count shown by the timer.
                FormTitle = "تم ارسال رسالة الجوال" : FormQuery = MessageListSql("Sms1") : ShowControl(New DofatTahsel)
            ElseIf SendType = "mailsp" Then
                FormTitle = "تم ارسال رسالة الايميل" : FormQuery = MessageListSql("Ms1") : ShowControl(New DofatTahsel)
            ElseIf SendListSql.Contains("Alk") Then
                FormTitle = "تم اتصال الجوال" : FormQuery = MessageListSql("Alk") : ShowControl(New Mstagreen)
            ElseIf SendListSql.Contains("MasafLk") Then
                FormTitle = "تم اتصال المطوري" : FormQuery = MessageListSql("MasafLk") : ShowControl(New Mstagreen)
            End If
        Catch ex As Exception : Beep()
        End Try
    End Sub
    Private Sub Clos2_LinkClicked(ByVal e As Object, ByVal n As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Clos2.LinkClicked
        Me.PnlEsharShow.Visible = False
    End Sub
    Private Sub TitlDof_LinkClicked(ByVal e As Object, ByVal n As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles TitlDof.LinkClicked
        Try
            Dim My_mes As String = "دفع الإيجار عن شهر "
            ' Shifted by DofatDays days, so the month in the title can differ from the current
            ' one.
            Dim str_dat As Date = Now : str_dat = str_dat.AddDays(DofatDays)
            FormTitle = My_mes & str_dat.ToString(DateFmt) : FormQuery = MessageListSql("") : ShowControl(New DofatTahsel)
        Catch ex As Exception : Beep()
        End Try
    End Sub
End Class
