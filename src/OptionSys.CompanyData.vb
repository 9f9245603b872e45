Imports System.Data.SqlClient

Partial Public Class OptionSys
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ODG serves both the header and footer upload buttons, and OptionSys_Load clears its FileName
    ''' before the form is shown.
    ''' </summary>
    Private ReadOnly ODG As OpenFileDialog = New OpenFileDialog
    Dim ST As String
    Private ReadOnly DataQuery As New ClssQyery
    ''' <summary>
    ''' MSG receives the text InsertLink returns (success text when exactly one row changes,
    ''' otherwise empty) or the message of an exception caught in SaveCompanyData.
    ''' </summary>
    Dim MSG As String
    ''' <summary>
    ''' InsertLink opens this connection for each save and closes it in its Finally block, so it
    ''' stays closed between saves.
    ''' </summary>
    Private ReadOnly Conn As New SqlConnection(SqlConnString)
    Private ReadOnly FBD As FolderBrowserDialog = New FolderBrowserDialog


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Copies the caller's name, size, location and start position into the shared form settings
    ''' after the designer controls exist.
    ''' </summary>
    Public Sub New(ByVal methodName As String, ByVal size As Size, ByVal location As Point, ByVal formStartPosition As FormStartPosition)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        FormName = methodName
        FormSize = size
        FormLocation = location
        FormStartPos = formStartPosition

    End Sub
    ''' <summary>
    ''' Runs inside the WaitForm started by ButSavClos_Click. An ID below 1 builds the statement
    ''' without IDTx.Text, and any other ID appends it at the end. Both branches pass the statement
    ''' to InsertLink, which adds the three image parameters.
    ''' </summary>
    Private Sub SaveCompanyData()
        Try
            If ToInt(IDTx.Text, 0) < 1 Then
                ST = "" & CStr(WorkYear) & "" & ComNamATx.Text & "" & AdresTx.Text & "" & Tel1Tx.Text & "" & Tel2Tx.Text & "" & BoxTx.Text & "" & PBoxTx.Text & "" & MobilTx.Text & "" & QR_Tx.Text & ""
                MSG = InsertLink(ST)
                If MSG <> "" Then Exit Sub
            Else
                ST = "" & CStr(WorkYear) & "" & ComNamATx.Text & "" & AdresTx.Text & "" & Tel1Tx.Text & "" & Tel2Tx.Text & "" & BoxTx.Text & "" & PBoxTx.Text & "" & MobilTx.Text & "" & QR_Tx.Text & "" & IDTx.Text
                MSG = InsertLink(ST)
                If MSG <> "" Then Exit Sub
            End If
        Catch ex As Exception
            MSG = ex.Message
        End Try
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' OptionSys_Load attaches this handler only after restoring the saved index, so it runs only
    ''' when the user changes the combo. Index 11, -1 or any unlisted index keeps the defaults
    ''' below, which blank both currency labels, uncheck MySubCb, use the same code as index 0 and
    ''' set NumM to 10.
    ''' </summary>
    Private Sub CmbClick(ByVal sender As Object, ByVal e As EventArgs)

        Dim C1 As String = ""
        Dim C2 As String = ""
        Dim BL As Boolean = False
        Dim Da As String = "XofrANWPhTifinhigji"
        Dim MND As Integer = 10
        Dim SSSSS As Boolean = False

        ' Cases 4 to 7 differ only in MND (9, 9, 10, 11).
        Select Case CurCbox.SelectedIndex
            Case 0
                C1 = "$ العملة الأولي"
                C2 = "دولار أمريكي"
                Da = "XofrANWPhTifinhigji"
                MND = 10

            Case 1
                C1 = "$ العملة الأولي"
                C2 = "EGP"
                Da = "XofrANWPhajhgigji"
                MND = 9
            Case 2
                C1 = "$ العملة الأولي"
                C2 = " SAR"
                BL = True
                Da = "XofrANWPhajagigji"
                MND = 10
            Case 3
                C1 = "$ العملة الأولي"
                C2 = "J.D"
                Da = "XofrANWPhaFJO@FJ@Dji"
                MND = 10
            Case 4
                C1 = "SAR"
                C2 = "J.D"
                BL = True
                Da = "XofrANWPhaFJO@FJ@Dji"
                MND = 9
            Case 5
                C1 = "SAR"
                C2 = "J.D"
                BL = True
                Da = "XofrANWPhaFJO@FJ@Dji"
                MND = 9
            Case 6
                C1 = "SAR"
                C2 = "J.D"
                BL = True
                Da = "XofrANWPhaFJO@FJ@Dji"
                MND = 10
            Case 7
                C1 = "SAR"
                C2 = "J.D"
                BL = True
                Da = "XofrANWPhaFJO@FJ@Dji"
                MND = 11
            Case 8
                C1 = "SAR"
                C2 = "EGP"
                BL = True
                Da = "XofrANWPhaFJ@Dji"
                MND = 10
            Case 9
                C1 = "EGP"
                C2 = "J.D"
                Da = "XofaOFJO@FJ@Dji"
                MND = 9
            Case 10
                C1 = " SA"
                C2 = "R"
                Da = "XofrANWPhSARKQS102"
                MND = 11
            Case 11
                SSSSS = True

        End Select
        ' Every path reaches these five writes, but the values are stored only when
        ' ButSavClos_Click runs.
        Currency1.Text = C1
        Currency2.Text = C2
        MySubCb.Checked = BL
        CodD.Text = Da
        NumM.Value = MND
    End Sub
End Class
