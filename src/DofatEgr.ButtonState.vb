' Switches the form between browsing and editing: BtnCtrl gates edit, delete and print on codes in
' SettForm.SignAqar, ties saving and grid row adding and deleting to DataEnbld, and clears OldVal
' and NewVal on each switch.
Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    Private OldVal, NewVal As String

    Private Sub BtnCtrl(BtnEnbld As Boolean, DataEnbld As Boolean)
        Try
            If Not SettForm.SignAqar.Contains("4") Then
                Me.Close()
            End If
            If SettForm.SignAqar.Contains("3") Then
                SpltDofat.Enabled = DataEnbld
            End If
            If SettForm.SignAqar.Contains("1,4") Then
                BEdt.Enabled = BtnEnbld
            End If
            If SettForm.SignAqar.Contains("1,4") Then
                BDelt.Enabled = BtnEnbld
            End If
            If SettForm.SignAqar.Contains("1,4") Then
                BPrnt.Enabled = BtnEnbld
            End If
            BSav.Enabled = DataEnbld

            OldVal = ""
            NewVal = ""
            DofatTbleDGV.MultiSelect = BtnEnbld
            Start_egarTx.Visible = BtnEnbld
            End_egarTx.Visible = BtnEnbld
            ' BSav.Enabled equals DataEnbld here, so in edit mode the exit button reads as cancel
            ' and the grid stays unsorted; otherwise rows are sorted by DofatNo.
            If BSav.Enabled = True Then
                BExt.Text = "إلغـــاء"
                DofatTbleBS.Sort = ""
            Else
                BExt.Text = "خـــروج"
                DofatTbleBS.Sort = "DofatNo"
            End If
            DofatTbleDGV.AllowUserToAddRows = DataEnbld
            DofatTbleDGV.AllowUserToDeleteRows = DataEnbld
            If DataEnbld = True Then
                ' With two or more rows, stepping to 1 then 0 makes the current row change even
                ' when it was already row 0.
                DofatTbleBS.Position = 1
                DofatTbleBS.Position = 0
            End If
            If PanelEdt.Visible Then PanelEdt.Visible = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
