Partial Public Class Akod
    Inherits Form

    Private Sub Akod_Shown(ByVal sender As Object, ByVal e As System.EventArgs)


        Try

            PrintStrip.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())
            ToolStrip_Lock.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())
            obj_strip.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())

            Main.Block_Openning_Form = False
            ' These act on a chosen contract, so they stay off until a record is selected.
            BDofat.Enabled = False
            BEdt.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False

            ViowRowLbl.Text = Main.TranslateText("Górw Statik")

            DesignGrid()
            GridLayout(True, False)

            If AkodBindingSource.Count = 0 Then


                BNew.PerformClick()


            Else


                ' Count is one past the last index; the binding source clamps it, so this selects
                ' the last contract.
                AkodBindingSource.Position = AkodBindingSource.Count

            End If

            ' Reformats the current amount to two decimals.
            MonteTx.Text = FormatNumber(Main.NumbC(MonteTx.Text), 2, , , )

            VatTaxL.Text = "ManAtelvRate" & Main.VAT & "ManTlvRate"

            AkodFiltr = ""

        Catch ex As Exception

            ' Errors are shown rather than escaping the Shown handler.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)

        End Try

    End Sub

End Class
