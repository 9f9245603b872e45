' Switches the form's controls between browsing and editing, and fills the form from the customer
' picked in the CustBros dialog. Fun_Enable enables each command button only when
' SettForm.SignAqar contains that command's caption. It then sets the edit controls from its
' second flag and the read-only state from its first. Each search routine runs only when CustBros
' returned OK. It counts matching rows with MDAL.IntFn, and if the count qualifies it reruns the
' same query with RunQuery and copies the first row of MDAL.Tbl into the text boxes.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports ZenmeRix.ClssQyery
Imports Microsoft.Reporting.WinForms
Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both search routines share this helper; RunQuery refills Tbl, so each routine reads Rows(0)
    ''' straight after its own query.
    ''' </summary>
    Private ReadOnly MDAL As New ClssQyery

#Region "functions"

    ''' <summary>
    ''' flage drives the command buttons, the ReadOnly state of the text fields and the text date
    ''' boxes; Fl drives save, the browse buttons, the pickers and the combo box. Passing True,
    ''' False gives browsing, with commands on and fields locked.
    ''' </summary>
    Private Sub Fun_Enable(ByVal flage As Boolean, ByVal Fl As Boolean)
        Try
            ' Without the MSand caption in SignAqar the form is closed, but the statements below
            ' still run before the method returns.
            If Not SettForm.SignAqar.Contains(MainAqar.MSand.Text) Then
            Me.Close()
        End If
        ' A button is touched only when its caption is present; otherwise it keeps its current
        ' Enabled state.
        If SettForm.SignAqar.Contains(N_Sand.Text) Then
                BNew.Enabled = flage
            End If

        If SettForm.SignAqar.Contains(updateSand.Text) Then
                BEdt.Enabled = flage
            End If

        If SettForm.SignAqar.Contains(DeleteSand.Text) Then
                BDelt.Enabled = flage
            End If

        If SettForm.SignAqar.Contains(Find_Sand.Text) Then
                BFind.Enabled = flage
                Tnql.Enabled = flage
            End If

        If SettForm.SignAqar.Contains(PrintSand.Text) Then
                BPrnt.Enabled = flage
                Bbill.Enabled = flage
            End If
            BSav.Enabled = Fl
            Botn_Bros1.Enabled = Fl
            Botn_Bros2.Enabled = Fl
            Botn_Bros3.Enabled = Fl
            Botn_Bros4.Enabled = Fl
            Botn_Bros5.Enabled = Fl


            BankNew.Enabled = Fl
            DatDP.Enabled = Fl
            SheqDatDP.Enabled = Fl
            SandNoTx.ReadOnly = flage
            NamTx.ReadOnly = flage

            AmelNew.Enabled = Fl




            EgarNoTaxTx.ReadOnly = flage
            VatTaxTx.ReadOnly = flage
        MoqablTx.ReadOnly = flage


            SheqNoTx.ReadOnly = flage
            BankTx.Enabled = Fl
            PayWayCB.Enabled = Fl
            Add_New.Text = ""
            DatTx.Visible = flage
            SheqDatDP.ShowCheckBox = Fl
            SheqDatTx.Visible = flage
            AqarNamATX.ReadOnly = flage

            ' Makes sure a payment way is selected, so SelectedIndex is never left at -1 after
            ' this call.
            If PayWayCB.SelectedIndex < 0 Then PayWayCB.SelectedIndex = 0
        ' The exit caption follows BSav, which follows Fl: Close while editing, Exit while
        ' browsing.
        If BSav.Enabled = True Then
                BExt.Text = "Close"
            Else
                BExt.Text = "Exit"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
            Me.Close()
        End Try
    End Sub
    Private Sub Fun_Visble(ByVal flage As Boolean)
        ' Any error while setting visibility is ignored.
        On Error Resume Next
        SheqPanl.Visible = flage
    End Sub
    ''' <summary>
    ''' Matches on IdDo and, on a single hit, copies the customer's id, number and name into the
    ''' tenant, owner and property fields. The record and amount fields are reset to 0.
    ''' </summary>
    Private Sub fun_SearchCustBros()
        Try
        If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then



            Dim Rwscust As Integer = MDAL.IntFn("SELECT Id_Custmers,Cust_No,Cust_Nam,Isnull(EDEN.dbo.Dofatos.Dofat_No ,Dofatos.Dofat_ID ) as Dofat_No ,Isnull(EDEN.dbo.Dofatos.D_id ,Dofatos.Dofat_ID) as D_Id ,[Aseseyakan Aamilen]  FROM [EDEN].[dbo].[Aseseyakan_Aamilen] full join Custmers on IdDo=Id_Custmers  left join EDEN.dbo.Dofatos on EDEN.dbo.Dofatos.Dofat_ID=[Aseseyakan Aamilen].do_id where IdDo=" & SelectedCustId, False)
            ' Exactly one row is required; zero rows or several rows leave the form unchanged.
            If Rwscust = 1 Then
                MDAL.RunQuery("SELECT  Id_Custmers,Cust_No,Cust_Nam,Isnull(EDEN.dbo.Dofatos.Dofat_No ,Dofatos.Dofat_ID ) as Dofat_No ,Isnull(EDEN.dbo.Dofatos.D_id ,Dofatos.Dofat_ID) as D_Id ,[Aseseyakan Aamilen]  FROM [EDEN].[dbo].[Aseseyakan_Aamilen] full join Custmers on IdDo=Id_Custmers  left join EDEN.dbo.Dofatos on EDEN.dbo.Dofatos.Dofat_ID=[Aseseyakan Aamilen].do_id where IdDo=" & SelectedCustId, False)

                Dim row As DataRow = MDAL.Tbl.Rows(0)
                AkdNoTx.Text = row("Cust_No").ToString
                DofatIDTx.Text = 0
                DofatIDMultiTx.Text = ""
                DofatNoTx.Text = 0
                EgarNoTaxTx.Text = 0
                VatTaxTx.Text = 0
                AmelIDTx.Text = row("Id_Custmers").ToString
                AmelNoTX.Text = row("Cust_No").ToString
                AmelNamATX.Text = row("Cust_Nam").ToString
                MalkIDTx.Text = row("Id_Custmers").ToString
                MalkNoTX.Text = row("Cust_No").ToString
                MalkNamATX.Text = row("Cust_Nam").ToString
                AqarIDTx.Text = row("Id_Custmers").ToString
                ' Number, id and a trailing '#', e.g. Cust_No "C7" and Id_Custmers 15 give
                ' "C715#".
                AqarIdMultiTx.Text = row("Cust_No").ToString & row("Id_Custmers").ToString & "#"
                AqarNoTX.Text = row("Cust_No").ToString
                AqarNamATX.Text = row("Cust_Nam").ToString
                NamTx.Text = row("Cust_Nam").ToString
                TypTx.Text = row("Cust_No").ToString
                MoqablTx.Text = ""


            End If
        End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Matches on the linked do_id rather than IdDo, and also fills the record number, the amounts
    ''' and the description text.
    ''' </summary>
    Private Sub fun_SearchAsaseMultiMane3()
        Try
        If CustBros.DialogResult = Windows.Forms.DialogResult.OK Then


            Dim Rwscust As Integer = MDAL.IntFn("SELECT Id_Custmers,Cust_No,Cust_Nam,Isnull(EDEN.dbo.Dofatos.Dofat_No ,Dofatos.Dofat_ID ) as Dofat_No ,Isnull(EDEN.dbo.Dofatos.D_id ,Dofatos.Dofat_ID) as D_Id ,[Aseseyakan Aamilen]  FROM [EDEN].[dbo].[Aseseyakan_Aamilen] full join Custmers on IdDo=Id_Custmers  left join EDEN.dbo.Dofatos on EDEN.dbo.Dofatos.Dofat_ID=[Aseseyakan Aamilen].do_id where [Aseseyakan Aamilen].do_id=" & SelectedCustId & "", False)
            ' Any positive count is accepted, and only the first row is used.
            If Rwscust >= 1 Then

                MDAL.RunQuery("SELECT Id_Custmers,Cust_No,Cust_Nam,Isnull(EDEN.dbo.Dofatos.Dofat_No ,Dofatos.Dofat_ID ) as Dofat_No ,Isnull(EDEN.dbo.Dofatos.D_id ,Dofatos.Dofat_ID) as D_Id ,[Aseseyakan Aamilen]  FROM [EDEN].[dbo].[Aseseyakan_Aamilen] full join Custmers on IdDo=Id_Custmers  left join EDEN.dbo.Dofatos on EDEN.dbo.Dofatos.Dofat_ID=[Aseseyakan Aamilen].do_id where [Aseseyakan Aamilen].do_id=" & SelectedCustId & "", False)

                Dim row As DataRow = MDAL.Tbl.Rows(0)
                AkdNoTx.Text = row("Cust_No").ToString
                DofatIDTx.Text = row("D_Id").ToString
                ' The id is wrapped in parentheses, e.g. D_Id 42 gives "(42)".
                DofatIDMultiTx.Text = "(" & row("D_Id").ToString & ")"
                DofatNoTx.Text = row("Dofat_No").ToString
                AmelIDTx.Text = row("Id_Custmers").ToString
                AmelNoTX.Text = row("Cust_No").ToString
                AmelNamATX.Text = row("Cust_Nam").ToString
                MalkIDTx.Text = row("Id_Custmers").ToString
                MalkNoTX.Text = row("Cust_No").ToString
                MalkNamATX.Text = row("Cust_Nam").ToString
                AqarIDTx.Text = row("Id_Custmers").ToString
                AqarIdMultiTx.Text = row("Cust_No").ToString & row("Id_Custmers").ToString & "#"
                AqarNoTX.Text = row("Cust_No").ToString
                AqarNamATX.Text = row("Cust_Nam").ToString
                NamTx.Text = row("Cust_Nam").ToString
                TypTx.Text = row("Cust_No").ToString
                ' The net amount is the total minus VAT, shown to two decimals, e.g. Do_Tot 1150
                ' and VatTax 150 give 1,000.00.
                EgarNoTaxTx.Text = FormatNumber(ToDbl(row("Do_Tot").ToString) - ToDbl(row("VatTax").ToString), 2)
                VatTaxTx.Text = FormatNumber(ToDbl(row("VatTax").ToString), 2)
                MountTx.Text = FormatNumber(ToDbl(row("Do_Tot").ToString), 2)
                ' Built from DofatNoTx, AqarNamATX and AkdNoTx, so it must come after those boxes
                ' are filled above.
                MoqablTx.Text = "Muqabel " & "A'qar Rkm " & DofatNoTx.Text & " Muqam kiradaan Bil " & AqarNamATX.Text & " ila " & row("Aseseyakan_Aamilen").ToString & " min " & row("TimeSasakn").ToString & _
                    " li Aqd Isti'jar Rkm " & AkdNoTx.Text


            Else
                ' When nothing is linked, a notice is shown and the lookup falls back to the IdDo
                ' search with the same SelectedCustId.
                ShowMessage("No data found for this customer", False, False, My.Resources.Info, Color.Blue)
                fun_SearchCustBros()
            End If
        End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
#End Region
End Class
