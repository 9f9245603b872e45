''' <summary>
''' The activation screen, shown in MainAqar's working area. The serial typed in is checked by
''' Module2.CheckRegistration against the company's registered details; only a serial that passes
''' that comparison activates the program, anything else is refused.
''' </summary>
Public Class ActivPro
    Inherits UserControl
    Friend WithEvents SerialTx As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents ActivBtn As New Button With {.Dock = DockStyle.Top, .Text = "تفعيل", .Height = 32}
    Friend ResultLbl As New Label With {.Dock = DockStyle.Top, .Height = 40, .TextAlign = ContentAlignment.MiddleCenter}
    Friend TitleLbl As New Label With {.Dock = DockStyle.Top, .Height = 40, .TextAlign = ContentAlignment.MiddleCenter, .Text = "تفعيل البرنامج - أدخل الرقم التسلسلي"}

    Public Sub New()
        RightToLeft = RightToLeft.Yes
        Controls.Add(ResultLbl)
        Controls.Add(ActivBtn)
        Controls.Add(SerialTx)
        Controls.Add(TitleLbl)
    End Sub

    Private Sub ActivBtn_Click(sender As Object, e As EventArgs) Handles ActivBtn.Click
        CheckRegistration(SerialTx.Text)
        If SystemActivated Then
            ResultLbl.ForeColor = Color.Green
            ResultLbl.Text = "This Software is Register and Active"
        Else
            ResultLbl.ForeColor = Color.Red
            ResultLbl.Text = "This Software is Not Register and Demo Version "
        End If
    End Sub
End Class
