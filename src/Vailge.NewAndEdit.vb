Partial Public Class Vailge
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the query that finds the highest existing number when a new record is started.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' Holds the number as it stood when editing began, so it is still available after the user
    ''' changes the box; starting a new record resets it to an empty string.
    ''' </summary>
    Private OldAqarNo As String
    ''' <summary>
    ''' Holds the name as it stood when editing began; starting a new record resets it to an empty
    ''' string.
    ''' </summary>
    Private OldAqarName As String

    Private Sub BNew_Click(e As Object, n As EventArgs) Handles BNew.Click
        Try
            ' Finds the highest number for the current WorkYear only, with any quote in the year
            ' doubled. The CAST to int means the text that comes back holds just digits.
            Dim lastid = Qry.TxtFn("SELECT CAST(MAX(AqrNo) as int) FROM qrAqar WHERE ByEIJ2G4YE5='" & Replace(CStr(WorkYear), "'", "''") & "'", False)

            ' The row is added first, so the default values set below land in the new record's
            ' bound controls.
            VailgeBindingSource.AddNew()
            AqarStatCB.Text = "ايجار"
            ' Leaves the date picker unchecked, so a new record starts with no date.
            DatDP.Checked = False
            OldAqarName = ""
            OldAqarNo = ""
            AqarNamATx.Focus()
            ' BExt_Click calls this with the arguments reversed when it cancels.
            Call SetEditMode(False, True)
            Add_New.Text = "اضافى"

            ' Replaces the part that ExtractNumber picks out of the last number with that
            ' value plus one, keeping the rest of the text.
            AqarNoTx.Text = Replace(lastid, ExtractNumber(lastid), CStr(ToInt(ExtractNumber(lastid), 0) + 1))
        Catch ex As Exception
            ' Any failure above ends here, including a year with no records or a result that
            ' cannot be incremented, and the number becomes 1.
            AqarNoTx.Text = 1
        End Try
    End Sub


    Private Sub MoagrahCB_CheckedChanged(e As Object, n As EventArgs) Handles MoagrahCB.CheckedChanged
        Try
            ' CheckNumAkod is passed the checkbox state either way.
            If MoagrahCB.Checked = True Then
                Call CheckNumAkod(True)

            Else : Call CheckNumAkod(False)

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub MalkBros_Click(e As Object, n As EventArgs) Handles MalkBros.Click
        Try
            ' The chosen owner is read afterwards from the CustBros form and SelectedCustId.
            Call ShowBrowse("SELECT *  FROM [CustBorasC] WHERE ByEIJ2G4YE5='" & Replace(CStr(WorkYear), "'", "''"), "رقم", "معرف الملاك")
            ' The owner fields are filled only when the dialog returns OK; on any other result
            ' they keep their earlier values.
            If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then
                MalkIDTx.Text = CStr(SelectedCustId)
                MalkNoTx.Text = CustBros.BrosNo.Text
                MalkNamATx.Text = CustBros.BrosNam.Text
            Else
                Exit Sub
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        Try
            ' These are captured before the edit controls are unlocked, so they hold the values
            ' from before any change.
            OldAqarNo = AqarNoTx.Text
            OldAqarName = AqarNamATx.Text
            Call SetEditMode(False, True)

            Add_New.Text = "تعديل"
            AqdEgar.Enabled = False
            ' While MoagrahCB is checked, the owner can't be changed during an edit.
            If MoagrahCB.Checked Then
                MalkBros.Enabled = False
            End If


            ' The picker is checked only when DatTx holds a valid date, so a blank or invalid date
            ' stays unset.
            If IsDate(DatTx.Text) Then
                DatDP.Checked = True
            Else
                DatDP.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub ScurtyRoomCB_CheckedChanged(e As Object, n As EventArgs) Handles ScurtyRoomCB.CheckedChanged
        Try
            ' The caption shows the state as the yes or no word.
            If ScurtyRoomCB.Checked = True Then
                ScurtyRoomCB.Text = "نعم"
            Else
                ScurtyRoomCB.Text = "لا"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub TakeefCB_CheckedChanged(e As Object, n As EventArgs) Handles TakeefCB.CheckedChanged
        Try
            If TakeefCB.Checked = True Then
                TakeefCB.Text = "نعم"
            Else
                TakeefCB.Text = "لا"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    Private Sub BExt_Click(e As Object, n As EventArgs) Handles BExt.Click
        Try
            ' This caption means a new or edited record is open. CancelEdit drops the pending
            ' changes, including a row from AddNew, and the form closes if no records remain.
            If BExt.Text = "رجوع" Then
                Me.VailgeBindingSource.CancelEdit()

                Call SetEditMode(True, False)


                If Me.VailgeBindingSource.Count = 0 Then
                    Me.Close()
                End If
            Else
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub FormKeyDown(e As Object, n As KeyEventArgs) Handles Me.KeyDown
        ' Any error in a shortcut is ignored.
        On Error Resume Next
        Select Case n.KeyCode
            Case Keys.Enter
                ' The Enter key is swallowed and sent on as Tab, so Enter moves focus to the next
                ' control.
                n.SuppressKeyPress = True

                SendKeys.Send("{Tab}")
            Case Keys.F2
                Call BNew.PerformClick()
            Case Keys.F3
                Call BEdt.PerformClick()
            Case Keys.F5
                Call BSav.PerformClick()
            Case Keys.F7
                Call BFind.PerformClick()
            Case Keys.F8
                Call BDelt.PerformClick()
            Case Keys.F9
                Call BPrnt.PerformClick()
            Case Keys.Escape
                Call BExt.PerformClick()

            ' Left goes to MovNxt and Right goes to Movprv, so the horizontal arrows are swapped
            ' compared with their names. Up goes to the last record and Down to the first.
            Case Keys.Left
                Call MovNxt.PerformClick()
            Case Keys.Up
                Call MovLast.PerformClick()
            Case Keys.Right

                Call Movprv.PerformClick()
            Case Keys.Down

                Call MovFrst.PerformClick()

        End Select

    End Sub

End Class
