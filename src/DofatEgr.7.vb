Imports System.ComponentModel
Imports System.Data.SqlClient
Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    Private ReadOnly LDD9fTKBPQ As ClssQyery
    Dim DnI9ldkXV5 As String

    Private Sub SadadF_Click(e As Object, n As EventArgs) Handles SadadF.Click
        Try
            KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142654), False, True, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
            ' The payment is recorded only when the user confirms the dialog.
            If My.Forms.DialogMsg.DialogResult = DialogResult.OK Then

                KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.jiOIJFlakuE(CInt(CD9abHCyyXu().Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45356))), AmelNamATx.Text)
                If KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.emQI7zx5RXd = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then
                    CD9abHCyyXu().Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45506)) = KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.PHoI8Prh7MO
                    CD9abHCyyXu().Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45478)) = 1
                    CD9abHCyyXu().Current(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45490)) = LDD9fTKBPQ.IntFn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142718) & CStr(KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.ByEIJ2G4YE5) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142824) & KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.PHoI8Prh7MO & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(133862), False)

                    ' EndEdit commits the updated row to the binding source before YipgN06J5f
                    ' runs.
                    CD9abHCyyXu().EndEdit()

                    YipgN06J5f()

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, My.Forms.MainAqar.Text)
        End Try


    End Sub
    Private Sub BSav_Click(e As Object, n As EventArgs) Handles BSav.Click
        Dim i As Integer
        Try
            If KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.l0OITBmKRam(CStr(DofatTbleDGV.RowCount), 0) < 1 Then
                KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142854), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                Exit Sub
            ElseIf CInt(SumDG.Text) > CInt(MonteTx.Text) Then
                KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142908) & CDbl(SumDG.Text) - CDbl(MonteTx.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142986) & MonteTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143020) & SumDG.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143062) & MsddDG.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143102) & BlncDG.Text, False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                Exit Sub
            ElseIf CInt(SumDG.Text) < CInt(MonteTx.Text) Then
                KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143144) & CDbl(MonteTx.Text) - CDbl(SumDG.Text) & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142986) & MonteTx.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143020) & SumDG.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143062) & MsddDG.Text & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143102) & BlncDG.Text, False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                Exit Sub
            ElseIf PanelEdt.Visible = True Then
                PanelEdt.Visible = False
            End If

            ' i is the row's position after earlier removals. It advances only when a row is kept,
            ' because RemoveAt shifts the next row into index i.
            i = 0
            For Each row As DataGridViewRow In DofatTbleDGV.Rows
                If Not row.IsNewRow Then
                    If KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.l0OITBmKRam(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45382), i).Value.ToString, 0) = 0 Or KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.l0OITBmKRam(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45464), i).Value.ToString, 0) = 0 Or IsDate(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45428), i).Value.ToString) = False Then
                        CD9abHCyyXu().RemoveAt(i)
                    Else
                        i += 1
                    End If
                End If

            Next
            ' The date checks below apply only to this lease type. Other types skip straight to
            ' saving.
            If AkdTyplb.Text = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139262) Then
                ' Both sides go through the same Format pattern, so the first installment's date
                ' is compared with the lease start as formatted text.
                If Format(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45428), 0).Value.ToString(), KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.UnHIJ0oCD5G) <> Format(StartEgarTx.Value.ToShortDateString(), KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.UnHIJ0oCD5G) Then
                    KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(141918), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                    Exit Sub
                Else
                    i = 0
                    For Each row As DataGridViewRow In DofatTbleDGV.Rows
                        If Not row.IsNewRow Then

                            ' A row fails if its first date is later than its second, or if its
                            ' second date is past the lease end.
                            If DateDiff(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139178), CDate(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45446), i).Value.ToString), CDate(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45428), i).Value.ToString)) > 0 Then

                                KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143226) & i + 1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143280), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                                ' Moving the binding position selects the failing row, whose
                                ' 1-based number (i + 1) appears in the message.
                                CD9abHCyyXu().Position = i
                                Exit Sub
                            ElseIf DateDiff(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139178), CDate(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45446), i).Value.ToString), EndEgarTx.Value) < 0 Then

                                KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143226) & i + 1 & AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143332), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                                CD9abHCyyXu().Position = i
                                Exit Sub

                            End If
                            i += 1
                        End If
                    Next
                End If

                ' RowCount - 2 is the row just above the new-entry row. Its date must match the
                ' lease end.
                If Format(DofatTbleDGV(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45446), DofatTbleDGV.RowCount - 2).Value.ToString, KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.UnHIJ0oCD5G) <> Format(EndEgarTx.Value.ToShortDateString, KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.UnHIJ0oCD5G) Then
                    KZ1Vm1fChfdj8egJV0.kXpQyE4nXBfTJJ40aj.iQKITu1UCm4(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(143394), False, False, Ik9euk1VLTFsdKqwSJ.Dajg8cXjqtAQHnbFNw.xYrIRNQSbN(), Color.Blue)
                    Exit Sub
                End If
            End If
            ' The dialog stays open while iHeghHeq32 runs. The result is left in DnI9ldkXV5 for
            ' the check below.
            Using Wait As New WaitForm(AddressOf iHeghHeq32)

                Wait.ShowDialog(Me)
            End Using
            ' Any value other than the success text is an error message and is shown to the user
            ' as is.
            If DnI9ldkXV5 = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then

                NPWiJA5DyQ(True, False)
                ' Clearing before Fill reloads the saved schedule instead of adding to the rows
                ' already shown.
                uRFabLZUbe3().DofatTble.Rows.Clear()
                q0oapNZogbR().Fill(uRFabLZUbe3().DofatTble)
            Else

                MsgBox(DnI9ldkXV5, vbInformation + vbMsgBoxRight, My.Forms.MainAqar.Text)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, My.Forms.MainAqar.Text)
        End Try
    End Sub
    Private Sub BEdt_Click(e As Object, n As EventArgs) Handles BEdt.Click
        ' These flags are the reverse of the ones used after a successful save, so this call
        ' switches the schedule into edit mode.
        NPWiJA5DyQ(False, True)

    End Sub
End Class
