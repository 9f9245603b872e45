Partial Public Class Mard
    Inherits System.Windows.Forms.Form

    Private Sub all(ByVal e As System.Object, ByVal n As System.EventArgs) Handles TSMAll.Click
        chtlst(0)
    End Sub


    Private Sub k1000(ByVal e As System.Object, ByVal n As System.EventArgs) Handles TSM1000.Click
        chtlst(1000)
    End Sub



    Private Sub mogt(ByVal e As System.Object, ByVal n As System.EventArgs) Handles RB_Mstagry.Click
        scon.OpenList("", "99")
    End Sub

    Private Sub mosf(ByVal e As System.Object, ByVal n As System.EventArgs) Handles RB_Mosafat.Click
        Try
            scon.OpenSearch("" & scon.ByID, "", "")
            ' Only an OK result from the search dialog reloads the report; cancelling leaves it
            ' unchanged.
            If CustAcc.CustBros.DialogResult = DialogResult.OK Then

                CustAcc.FrmRepV.Mard.SelectCommand.CommandText = "SELECT [MID],[DID],[Details],[Moa],[Dayen],[Laf] from Mard where MDesc=?"
                ' Parameters stay on the command between clicks, so clearing first leaves exactly
                ' one value for the single positional ? placeholder.
                CustAcc.FrmRepV.Mard.SelectCommand.Parameters.Clear()
                CustAcc.FrmRepV.Mard.SelectCommand.Parameters.AddWithValue("?", scon.gg7)
                ' Fill adds rows to the table, so clearing first keeps an earlier account's
                ' entries out of this list.
                CustAcc.FrmRepV.MrakezList.Mrakez.Rows.Clear()
                CustAcc.FrmRepV.Mard.SelectCommand.Connection = scon.CnTahs
                CustAcc.FrmRepV.MardCRS.DataMember = "MID"
                CustAcc.FrmRepV.Mard.Fill(CustAcc.FrmRepV.MrakezList.Mrakez)
                CustAcc.FrmRepV.CRmov.SelectCommand.CommandText = "SELECT Top 60 [MoveID],[DocNo],[MDate],[Moa],[Dayen],[MoveDpin] from Move where MDesc='" & Now.ToString(scon.YM4) & _
                "' AND MoveID='" & scon.FRMC(Now, scon.YM4) & "" & scon.ByID
                scon.ReCRXtraFull("No Results Matched", CStr(scon.gg7), "99", "", "" & scon.gg7, CustAcc.FrmRepV.MrakezList.Mard, "Mard", True, "", Nothing)
            End If
        Catch ex As Exception
            scon.msg(ex.Message)
        End Try

    End Sub

    Private Sub o2mdz(ByVal e As System.Object, ByVal n As System.EventArgs) Handles AqarStatCB.SelectedIndexChanged
        ' The list reloads only while the save button is enabled.
        If BSav.Enabled = True Then
            AqrSql(MoagrahCB.Checked)
        End If
    End Sub

End Class
