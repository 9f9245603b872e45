' Sets the form up when it first appears: it themes three context menus, disables four action
' buttons, refreshes the data, and then either starts a new record or moves to the last existing
' one.
Partial Public Class Akod
    Inherits Form

    Private Sub Akod_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown


        Try

            ContextMenuStrip1.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())
            ContextMenuStrip2.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())
            ContextMenuStrip3.Renderer = New ToolStripProfessionalRenderer(New ControlDarkCls())

            MainAqar.Block_Openning_Form = False
            BDofat.Enabled = False
            BEdt.Enabled = False
            Tnql.Enabled = False
            BPrnt.Enabled = False

            ViowRowLbl.Text = PrintValue(Kyem.GetItem(2624))

            RefreshTransact()
            SetComponents(True, False)

            ' An empty binding source triggers BNew so the user begins on a new record. Otherwise
            ' Position is set to Count, which is one past the last index; with 5 rows, 5 clamps to
            ' index 4, the last row.
            If AkodTableBindingSource.Count = 0 Then


                BNew.PerformClick()


            Else


                AkodTableBindingSource.Position = AkodTableBindingSource.Count

            End If

            MonteTx.Text = FormatNumber(ToDbl(MonteTx.Text), 2, , , )

            VatTaxL.Text = "ManAtelvRate" & VatPercent & "ManTlvRate"

            AkodFiltr = ""

        Catch ex As Exception

            ' Any setup failure is shown in a message box captioned with MainAqar's title instead
            ' of being raised.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)

        End Try

    End Sub

End Class
