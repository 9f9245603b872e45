''' <summary>
''' About the program and its registration: the stored serial, whether it is registered (filled by
''' Module2.CheckRegistration), and a box to register a serial.
''' </summary>
Public Class AboutUs
    Inherits Form
    Friend Label4 As New Label With {.Dock = DockStyle.Top, .Height = 30, .TextAlign = ContentAlignment.MiddleCenter}
    Friend PanlEdt As New Panel With {.Dock = DockStyle.Top, .Height = 60}
    ''' <summary>
    ''' PanlActiv starts hidden, and nothing in this class makes it visible.
    ''' </summary>
    Friend PanlActiv As New Panel With {.Dock = DockStyle.Top, .Height = 30, .Visible = False}
    Friend ProgSerilTx As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents RegBtn As New Button With {.Dock = DockStyle.Top, .Text = "تسجيل", .Height = 28}

    Public Sub New()
        Text = "About"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        RightToLeft = RightToLeft.Yes
        ClientSize = New Size(420, 170)
        PanlEdt.Controls.Add(RegBtn)
        PanlEdt.Controls.Add(ProgSerilTx)
        ' This label and the top label both show the assembly version from My.Application.Info.
        PanlActiv.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "ZenmeRix " & My.Application.Info.Version.ToString, .TextAlign = ContentAlignment.MiddleCenter})
        ' All of these dock to Top, so the version label added last is laid out first. Below it
        ' come Label4, then the edit panel, then the hidden panel.
        Controls.Add(PanlActiv)
        Controls.Add(PanlEdt)
        Controls.Add(Label4)
        Controls.Add(New Label With {.Dock = DockStyle.Top, .Height = 40, .Text = "ZenmeRix " & My.Application.Info.Version.ToString, .TextAlign = ContentAlignment.MiddleCenter})
    End Sub

    Private Sub AboutUs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The stored serial is checked as soon as the form opens, so the state shows without a
        ' click. RegBtn runs the same check on whatever is typed.
        ProgSerilTx.Text = AppIni.GetString("CompanySetings", "progid", "")
        CheckRegistration(ProgSerilTx.Text)
    End Sub

    Private Sub RegBtn_Click(sender As Object, e As EventArgs) Handles RegBtn.Click
        CheckRegistration(ProgSerilTx.Text)
    End Sub
End Class
