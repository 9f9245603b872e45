''' <summary>
''' Launches external report programs from the application folder. On load it sets the message and
''' title and beeps. On show it picks which button gets focus and colours all three buttons. OK
''' starts the Excel reader build that matches the process bitness, then disables itself. NO starts
''' the report viewer only once OK is disabled, so the reader always starts first.
''' </summary>
Public Class Rep_DialogMsg
    ReadOnly PAth As String = My.Application.Info.DirectoryPath

    Private Sub Rep_AlertMsg_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If MsgTxt.Text.Contains("هل تريد اظهار تقرير الملف من خلال برنامج EXCEL ") Then
            NO_Button.Focus()
        Else
            OK_Button.Focus()
        End If
        OK_Button.BackColor = NavBCol
        NO_Button.BackColor = NavBCol
        Cancel_Button.BackColor = NavBCol
        OK_Button.ForeColor = NavFCol
        NO_Button.ForeColor = NavFCol
        Cancel_Button.ForeColor = NavFCol

    End Sub

    Private Sub Rep_AlertMsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgTxt.Text = "هل يوجد تقرير مسجل لهذا الملف"
        lblTitle.Text = MainAqar.Text

        Beep()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click


        Try
            ' IntPtr is 4 bytes in a 32-bit process and 8 in a 64-bit one, so the product is 32 or
            ' 64 and selects the 86x or 64x folder.
            Dim platform = Runtime.InteropServices.Marshal.SizeOf(GetType(IntPtr))
            If platform * 8 = 32 Then

                Process.Start(PAth & "\ExcelReader4DotNet\86x\ExcelReader4DotNet.exe")
            ElseIf platform * 8 = 64 Then

                Process.Start(PAth & "\ExcelReader4DotNet\64x\ExcelReader4DotNet.exe")

            End If

            ' This is skipped if Process.Start throws, so OK stays enabled.
            OK_Button.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)

        End Try
    End Sub

    Private Sub NO_Button_Click(sender As Object, e As EventArgs) Handles NO_Button.Click

        Try
            ' An enabled OK means the reader has not been started yet, so NO shows a notice and
            ' runs OK first.
            If OK_Button.Enabled = True Then

                ShowMessage("برجاء الضغط مرة واحدة مره اخري للعرض", False, False, My.Resources.notification, Color.Blue)
                OK_Button.PerformClick()

            Else
                Process.Start(PAth & "\ExcelReader4DotNet\RptView.exe")

                OK_Button.Enabled = True

                Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbMsgBoxRight + vbInformation, MainAqar.Text)

        End Try
    End Sub

End Class
