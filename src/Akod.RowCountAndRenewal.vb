' Handles the contract form's menu and link clicks. Fixed counts go to AkdNewFm and print choices
' go to PrntAkd. The tenant and owner number links open the Customers and Malak dialogs, keyed by
' a Getreq prefix plus the shown ID. All renewal items funnel into Renew, which saves the current
' contract number, switches EditMode to renewal and derives the new end date from EndEgar. Ending
' a contract runs a fixed chain of OleDb statements through AkdQry and then refreshes the form.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Partial Public Class Akod
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The four count handlers differ only in the number they pass to AkdNewFm, and TSMAll passes
    ''' 0.
    ''' </summary>
    Private Sub TSM100_Click(sender As Object, e As EventArgs) Handles TSM100.Click
        AkdNewFm(100)


    End Sub

    Private Sub TSM500_Click(sender As Object, e As EventArgs) Handles TSM500.Click
        AkdNewFm(500)

    End Sub

    Private Sub TSM1000_Click(sender As Object, e As EventArgs) Handles TSM1000.Click
        AkdNewFm(1000)

    End Sub

    Private Sub TSMAll_Click(sender As Object, e As EventArgs) Handles TSMAll.Click
        AkdNewFm(0)

    End Sub

    ''' <summary>
    ''' The print items do not follow menu order: TsM_0 passes 1, TsM_1 passes 0 and TsM_3 passes 2.
    ''' </summary>
    Private Sub TsM_0_Click(sender As Object, e As EventArgs) Handles TsM_0.Click
        PrntAkd(1)
    End Sub

    Private Sub TsM_1_Click(sender As Object, e As EventArgs) Handles TsM_1.Click
        PrntAkd(0)
    End Sub

    Private Sub TsM_3_Click(sender As Object, e As EventArgs) Handles TsM_3.Click
        PrntAkd(2)
    End Sub

    Private Sub AmelNoTx_Click(sender As Object, e As EventArgs) Handles AmelNoTx.Click
        Try
            ' The dialog key is Getreq's text with the tenant ID appended after conversion to an
            ' integer, so ID text 42 adds "42".
            Dim _MyReport = New Customers With {
                .idamil = MyReader.Getreq(327428) & CStr(ToInt(AmelIDTx.Text, 0))
            }
            _MyReport.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub MalkNoTx_Click(sender As Object, e As EventArgs) Handles MalkNoTx.Click
        Try
            ' This follows the tenant link's pattern, with a different Getreq key and the owner
            ' ID.
            Dim _MyReport = New Malak With {
               .idmalk = MyReader.Getreq(327458) & CStr(ToInt(MalkIDTx.Text, 0))
           }
            _MyReport.ShowDialog()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Puts the contract in the renewal mode that SetComponents and Insertako prepare: the new
    ''' term runs from the day after EndEgar, n intervals on (n = 0 leaves the end to the user).
    ''' </summary>
    Private Sub Renew(interval As String, n As Integer)
        ' OldAkdNo is taken before SetComponents switches the form, so it keeps the number of the
        ' contract being renewed.
        OldAkdNo = AkdNoTx.Text
        EditMode = BReNew.Name
        Add_New.Text = BReNew.Text
        SetComponents(False, True)
        ' DateAdd clamps to the month end, so EndEgar 31 January with "m" and 1 gives 28 or 29
        ' February.
        If n > 0 Then End_egarDP.Value = DateAdd(interval, n, EndEgar.Value)
    End Sub

    Private Sub LstM_Click(sender As Object, e As EventArgs) Handles LstM.Click
        Renew("m", 1)
    End Sub

    Private Sub Lst6M_Click(sender As Object, e As EventArgs) Handles Lst6M.Click
        Renew("m", 6)
    End Sub

    Private Sub LstY_Click(sender As Object, e As EventArgs) Handles LstY.Click, Lst2Y.Click, Lst3Y.Click, Lst4Y.Click, Lst5Y.Click
        ' The sender's array index sets the count: Lst3Y is index 2, giving 3 years. A sender
        ' outside the array gives -1 + 1 = 0, which leaves the end date to the user.
        Renew("yyyy", Array.IndexOf({LstY, Lst2Y, Lst3Y, Lst4Y, Lst5Y}, sender) + 1)
    End Sub

    Private Sub LstCustom_Click(sender As Object, e As EventArgs) Handles LstCustom.Click
        ' With n = 0, End_egarDP keeps its value and gets focus for manual entry.
        Renew("m", 0)
        End_egarDP.Focus()
    End Sub

    ''' <summary>
    ''' Ends the contract as the program records a cancelled one (Mstagreen): Canced and CanceldDate
    ''' on its Dofat row, its unpaid instalments after today dropped, its property or properties freed.
    ''' </summary>
    Private Sub ButAkdEnd_Click(sender As Object, e As EventArgs) Handles ButAkdEnd.Click
        Try
            ' Without a Dofat row ID there is no saved contract to end.
            If ToInt(DofatIDTx.Text, 0) < 1 Then Exit Sub
            ShowMessage("هل تريد إنهاء العقد رقم " & AkdNoTx.Text & " ؟", False, True, My.Resources.MsgInfo, Color.Red)
            If DialogMsg.DialogResult <> DialogResult.OK Then Exit Sub
            Dim ids As New List(Of Integer)
            ' A multi-property contract holds its IDs as a comma list, each prefixed with TypTx's
            ' text. With TypTx "X", the list "X12,X15" yields 12 and 15; parts that give no
            ' positive number are skipped.
            If ToInt(MultiTx.Text, 0) > 1 Then
                For Each p As String In AqarIdMultiTx.Text.Split(","c)
                    If ToInt(Replace(p, TypTx.Text, ""), 0) > 0 Then ids.Add(ToInt(Replace(p, TypTx.Text, ""), 0))
                Next
            Else
                ids.Add(ToInt(AqarIDTx.Text, 0))
            End If
            ' The steps run in this order: mark the contract cancelled, drop unpaid instalments
            ' due after today, then free each property in the table named by TypTx.
            Dim steps As New List(Of String) From {"UPDATE Dofat SET Canced = -1, CanceldDate = ? WHERE DofatID = ?",
                "DELETE FROM DofatTahsel WHERE DofatID = ? AND DatMn > ? AND (Msdd IS NULL OR Msdd = 0)"}
            For Each id As Integer In ids
                steps.Add("UPDATE [" & TypTx.Text & "] SET Moagrah = 0, AkdNo = '' WHERE AqarID = " & id)
            Next
            Dim answer As String = ""
            For i As Integer = 0 To steps.Count - 1
                AkdQry.Cmd.Parameters.Clear()
                ' OleDb binds ? by position, so each step adds values in placeholder order: date
                ' then ID for the UPDATE, ID then date for the DELETE.
                If i = 0 Then AkdQry.Cmd.Parameters.AddWithValue("?", Now.Date) : AkdQry.Cmd.Parameters.AddWithValue("?", ToInt(DofatIDTx.Text, 0))
                If i = 1 Then AkdQry.Cmd.Parameters.AddWithValue("?", ToInt(DofatIDTx.Text, 0)) : AkdQry.Cmd.Parameters.AddWithValue("?", Now.Date)
                answer = AkdQry.RunDml(steps(i), False)
                ' Clearing after each step leaves the property updates, which have no
                ' placeholders, with an empty parameter collection.
                AkdQry.Cmd.Parameters.Clear()
                ' The chain stops at the first step whose result is not this text.
                If answer <> "Record(s) Updated" Then Exit For
            Next
            If answer <> "Record(s) Updated" Then MsgBox(answer, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
            ' The refresh and reset run even after a failed step, once its message has been shown.
            RefreshTransact()
            SetComponents(True, False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

End Class
