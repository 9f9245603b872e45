' Switches the owner form between browsing and editing according to permission flags, and reloads
' the owner records from the database. ChangeEnabl enables or locks the buttons and input fields
' from two flags, and ShowMalak refills the Malak table of the data set through the adapter on the
' shared connection Conn.
Imports System.Data.OleDb
Partial Public Class Malak
    Inherits System.Windows.Forms.Form

    Friend WithEvents CmbReq As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmbRep As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmbDlt As System.Data.OleDb.OleDbCommand
    Friend WithEvents AgarAdp As System.Data.OleDb.OleDbDataAdapter

    Private WithEvents BankNew As Button

    Private Sub ChangeEnabl(ByVal e As Boolean, ByVal n As Boolean)
        Try


            ' The form closes when the "Malak" permission is absent, but the rest of the method
            ' still runs.
            If SettForm.SignAqar.Contains("Malak") = False Then
                Me.Close()
            End If
            ' A button follows e only when its permission is present; without it, the button's
            ' current Enabled state is left as it is.
            If SettForm.SignAqar.Contains("MalakNew") = True Then
                BNew.Enabled = e
            End If
            If SettForm.SignAqar.Contains("MalakEdit") = True Then
                BEdt.Enabled = e
            End If
            If SettForm.SignAqar.Contains("MalakDel") = True Then
                BDelt.Enabled = e
            End If
            If SettForm.SignAqar.Contains("MalakSearch") = True Then
                BFind.Enabled = e
                Tnql.Enabled = e
            End If
            If SettForm.SignAqar.Contains("MalakPrint") = True Then
                BPrnt.Enabled = e

            End If
            BImag.Enabled = e
            BSav.Enabled = n
            BankNamCB.Enabled = n
            PayWayCB.Enabled = n
            ' Text boxes become read-only when e is True, while BSav and the selection lists
            ' follow n.
            BankAccNoTx.ReadOnly = e
            ComisionTx.ReadOnly = e
            MalkNoTx.ReadOnly = e
            MalkNamATx.ReadOnly = e
            IDTypTx.Enabled = n
            IqamaNoTx.ReadOnly = e
            NationCb.Enabled = n
            AdresTx.ReadOnly = e
            DatDP.Enabled = n
            MasdrhaTx.ReadOnly = e
            CountryCb.Enabled = n
            CityCb.Enabled = n
            Comision_totalCb.Enabled = n
            HomTelTx.ReadOnly = e
            MobilTx.ReadOnly = e
            JobTx.ReadOnly = e
            WorkTelTx.ReadOnly = e
            EmilTx.ReadOnly = e
            FaxNoTx.ReadOnly = e
            URLTx.ReadOnly = e
            NotsTx.ReadOnly = e
            BoxTx.ReadOnly = e
            PBoxTx.ReadOnly = e
            Add_New.Text = ""
            DatDP.ShowCheckBox = n

            DatTx.Visible = e
            BankNew.Enabled = n
            TypFld.Enabled = e
            TypSerch.Enabled = e
            SerchTx.ReadOnly = n

            ' The exit caption follows BSav: "cancel entry" while saving is possible, "close"
            ' otherwise.
            If BSav.Enabled = True Then
                BExt.Text = "إلغاء الادخال"
            Else
                BExt.Text = "إغلاق"
            End If

            ' The city selection is kept here and written back after the filter is set, so the
            ' chosen city survives this step.
            Dim CitySI As Integer = CityCb.SelectedValue
            If e = True Then

                OpenFile.Filter = ""
            Else

                OpenFile.Filter = "ملفات الصورة|*" & CStr(ToInt(CStr(CountryCb.SelectedValue), 0)) & "|كل الملفات|*.*"
            End If

            CityCb.SelectedValue = CitySI

        Catch ex As Exception
            ' Errors are shown in a right-aligned message box titled with MainAqar's caption
            ' instead of being raised.
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The columns ShowMalak selects beside "*": none for "", else ", " and the given list.
    ''' </summary>
    Private Shared Function selMalakMolk(columns As String) As String
        ' For example, "" gives "", and "a, b" gives ", a, b".
        Return If(columns = "", "", ", " & columns)
    End Function

    Private Sub ShowMalak()
        ' اظهار السجلات 
        ZenmeRixDataSet.Malak.Rows.Clear()
        MALKOleDbDataAdapter.SelectCommand.Connection = Conn
        ' The inner joins drop owners whose nationality or city has no match, s1 is True when
        ' gender is 0, and the key is WorkYear followed by idmalk as text, so WorkYear 5 and
        ' idmalk 12 give idmalk=512.
        MALKOleDbDataAdapter.SelectCommand.CommandText = "SELECT  *" & selMalakMolk("") & ", iif(Malak.gender=0,true,false) As s1 " & " FROM (Malak INNER JOIN countrytbl ON Malak.NatinID = countrytbl.codecoun) INNER JOIN citytbl ON (Malak.cityID = citytbl.codecity) AND (Malak.cntryID = citytbl.cntryID)  where idmalk=" & CStr(WorkYear) & idmalk & ""

        MALKOleDbDataAdapter.Fill(ZenmeRixDataSet.Malak)

    End Sub
End Class
