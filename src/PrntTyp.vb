''' <summary>
''' Asks the user to pick one of three answers and returns the choice through DialogResult, with the
''' buttons coloured from NavBCol and NavFCol when shown.
''' </summary>
Public Class PrntTyp
    Public Sub New()
        MyBase.New
        InitializeComponent()
    End Sub

    Public Sub New(ByVal methodName As String, ByVal size As Size, ByVal location As Point, ByVal formStartPosition As FormStartPosition)
        MyBase.New
        InitializeComponent()
        ' These are stored after InitializeComponent, so designer setup cannot overwrite the
        ' caller's values.
        FormMethodName = methodName
        FormSize = size
        FormLocation = location
        FormStartPos = formStartPosition
    End Sub

    Private Sub Ok_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub NO_Button_Click(sender As Object, e As EventArgs) Handles NO_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Cancel reports Ignore rather than Cancel, so callers must test for Ignore to detect this
        ' button.
        Me.DialogResult = Windows.Forms.DialogResult.Ignore
        Me.Close()
    End Sub

    Private Sub PrntTyp_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Colours are set in Shown, so NavBCol and NavFCol are read at the moment the dialog
        ' appears.
        OK_Button.BackColor = NavBCol
        NO_Button.BackColor = NavBCol
        Cancel_Button.BackColor = NavBCol
        OK_Button.ForeColor = NavFCol
        NO_Button.ForeColor = NavFCol
        Cancel_Button.ForeColor = NavFCol
    End Sub
End Class
