Public Class DialNumber
    Sub New()
        InitializeComponent()
    End Sub

    Private Sub ButDial_Click(sender As Object, e As EventArgs) Handles ButDial.Click
        Try
            ' Only Tel2 is checked; Tel0 and Tel1 may be empty, and surrounding spaces don't count
            ' toward five.
            If Len(Trim(Tel2.Text)) < 5 Then
                Gref.ShowQuestion("عفواً رقم الهاتف أقل من خمس أرقام !", False, False, Global.ZenmeRix.My.Resources.Resources.ShowIcon, Color.Blue)
                Exit Sub
            End If
            ' Parts join with no separator: "02", "", "12345" gives "rcd tel 0212345".
            Gref.ExcelSheetReportTable.Write("rcd tel " & Tel0.Text & Tel1.Text & Tel2.Text & "")
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub DialNumber_Load(sender As Object, e As EventArgs) Handles Me.Load
        ButDial.BackColor = Gref.ColorDown
    End Sub

    Private Sub DialNumber_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        Try
            ' KeyPreview lets the form see keys first; boxes are matched by Name, so renaming one
            ' drops its digit filter.
            Select Case Me.ActiveControl.Name
                Case "Tel0", "Tel1", "Tel2"
                    Gref.MustNumbers(e, "HROS")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub


    Private Sub Delt1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Delt1.LinkClicked
        Tel0.Text = ""
    End Sub

    Private Sub Delt2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Delt2.LinkClicked
        Tel1.Text = ""
    End Sub
End Class
