' Shows a background picture on the form in one of three modes: the built-in logo, a slideshow of
' picture files kept in a folder under the application directory, or a single saved file. Chosen
' files are copied into that folder, and the folder is then re-listed into pFileNames. pFileNames
' and pCurrentImage are shared state that the next, prev and timer handlers move through before
' ShowCurrentImage draws the file. The chosen mode and the fixed image path go to AppIni, and the
' Load handler reads them back to restore the mode.
#Region " Imports "

Imports System.IO

#End Region

Public Class BackGrond

#Region " General Declaration And Fun "
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private ReadOnly FileSaver As New OpenFileDialog
    ''' <summary>
    ''' The trailing backslash lets a bare file name be appended directly when copying into the
    ''' folder.
    ''' </summary>
    Private ReadOnly USERbackgrond_path As String = My.Application.Info.DirectoryPath & "\UsersData\BackGrond\"
    Protected pFileNames As String()
    ''' <summary>
    ''' -1 means no file is selected yet, and ShowCurrentImage does nothing for it.
    ''' </summary>
    Protected pCurrentImage As Integer = -1
#End Region

#Region " Methodes "

    ''' <summary>
    ''' Runs only when pCurrentImage lies within pFileNames; with 3 files, only indexes 0 to 2 draw
    ''' anything.
    ''' </summary>
    Protected Sub ShowCurrentImage()

        ' Any runtime error continues at the next statement instead of reaching the caller.
        On Error Resume Next

        If pCurrentImage < 0 Then
            Exit Sub
        End If

        If pCurrentImage > pFileNames.Length - 1 Then
            Exit Sub
        End If

        Dim value As String = pFileNames(pCurrentImage)

        ' The file is loaded, copied into a new Bitmap, and then disposed, so the control never
        ' holds the image that came straight from the file.
        Dim loaded As Image = Bitmap.FromFile(pFileNames(pCurrentImage))
        If loaded Is Nothing Then
            Exit Sub
        End If

        Dim old As Image = BackGrondImg.Image
        BackGrondImg.Image = New Bitmap(loaded)
        loaded.Dispose()

        ' The previous image is released only after the new one is in place.
        If old IsNot Nothing AndAlso old IsNot BackGrondImg.Image Then
            old.Dispose()
        End If

    End Sub

#End Region

#Region " Main Events "

    ''' <summary>
    ''' Copies each selected file into the folder under its own name, then switches to slideshow
    ''' mode.
    ''' </summary>
    Private Sub add_backgrond_Click(sender As Object, e As EventArgs) Handles add_backgrond.Click

        Try
            FileSaver.Multiselect = True
            FileSaver.Filter = "image files|*.JPEG;*.PNG;*.BMP;*.GIF|All files|*.*"
            FileSaver.Title = "اختر رسمة او اكثر لتحميلها"

            If FileSaver.ShowDialog() = DialogResult.OK Then

                pFileNames = FileSaver.FileNames

                For index As Integer = 0 To pFileNames.Length - 1

                    Dim file_name = Path.GetFileName(pFileNames(index))

                    FileCopy(pFileNames(index), USERbackgrond_path & file_name)

                Next

                ' Re-lists the folder, so the selection stored just above is replaced by every
                ' picture file in the folder.
                auto_change.PerformClick()

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub next_backgrond_Click(sender As Object, e As EventArgs) Handles next_backgrond.Click

        Try
            If pFileNames.Length > 0 Then
                ' Interlocked.Increment changes the field itself and returns the new value; at the
                ' last index it wraps, so with 4 files index 3 goes to 0.
                pCurrentImage = If(pCurrentImage = pFileNames.Length - 1, 0, Threading.Interlocked.Increment(pCurrentImage))

                ShowCurrentImage()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub prev_backgrond_Click(sender As Object, e As EventArgs) Handles prev_backgrond.Click

        Try
            If pFileNames.Length > 0 Then
                ' At index 0 it wraps to the end, so with 4 files index 0 becomes 3.
                pCurrentImage = If(pCurrentImage = 0, pFileNames.Length - 1, Threading.Interlocked.Decrement(pCurrentImage))

                ShowCurrentImage()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub set_backgrond_Click(sender As Object, e As EventArgs) Handles set_backgrond.Click

        Try
            If defalt_backgrond.Checked = True Then
                Exit Sub
            Else
                ' Saves the path of the image now shown; Load reloads it when the mode is
                ' set_backgrond.
                AppIni.WriteString("BackGrond", "imgpath", pFileNames(pCurrentImage))
                setcheckedItem(set_backgrond)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps exactly one menu item checked, and shows the arrows and runs the timer only in
    ''' slideshow mode. It saves the item's Name as the mode, which Load matches by text.
    ''' </summary>
    Private Sub setcheckedItem(ByVal getet As ToolStripMenuItem)

        Try
            For Each itm As ToolStripMenuItem In ContextMenuStrip1.Items
                itm.Checked = False
            Next

            If getet.Name = "auto_change" Then
                next_backgrond.Visible = True
                prev_backgrond.Visible = True
                Timer1.Enabled = True
            Else
                next_backgrond.Visible = False
                prev_backgrond.Visible = False
                Timer1.Enabled = False
            End If

            getet.Checked = True
            AppIni.WriteString("BackGrond", "kindview", getet.Name)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub defalt_backgrond_Click(sender As Object, e As EventArgs) Handles defalt_backgrond.Click

        Try
            ' Sets the built-in logo without touching pFileNames or pCurrentImage.
            BackGrondImg.Image = My.Resources.Logo
            setcheckedItem(defalt_backgrond)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub auto_change_Click(sender As Object, e As EventArgs) Handles auto_change.Click

        Try
            ' Only picture files in the folder are listed, and index 0 is shown first.
            pFileNames = Array.FindAll(System.IO.Directory.GetFiles(USERbackgrond_path), Function(f) Array.IndexOf(New String() {".png", ".jpeg", ".jpg", ".bmp", ".gif"}, Path.GetExtension(f).ToLowerInvariant()) >= 0)
            pCurrentImage = 0

            ShowCurrentImage()
            ' Marking the mode here also turns the timer on, so the slideshow starts advancing.
            setcheckedItem(auto_change)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Each tick advances one image through the same path as the next button.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Try
            next_backgrond.PerformClick()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BackGrond_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' With no saved mode, the default logo is used; a saved value that matches no case
            ' leaves the form unchanged.
            Dim setting_img As String = AppIni.GetString("BackGrond", "kindview", "defalt_backgrond")

            Select Case setting_img
                Case "defalt_backgrond"
                    defalt_backgrond.PerformClick()
                Case "auto_change"
                    auto_change.PerformClick()
                Case "set_backgrond"
                    ' Fixed mode loads the saved path directly and does not list the folder.
                    BackGrondImg.Image = Bitmap.FromFile(AppIni.GetString("BackGrond", "imgpath", ""))
                    setcheckedItem(set_backgrond)
            End Select

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    Private Sub BackGrond_PreviewKeyDown(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown

        On Error Resume Next

        Select Case e.KeyCode

            Case Keys.Left
                ' The Left arrow moves forward and the Right arrow moves back.
                next_backgrond.PerformClick()

            Case Keys.Right
                prev_backgrond.PerformClick()

        End Select

    End Sub

    Private Sub delt_img_Click(sender As Object, e As EventArgs) Handles delt_img.Click
        ' Opens the folder in the shell so files can be removed by hand; a removed file drops out
        ' at the next folder listing.
        Process.Start(My.Application.Info.DirectoryPath & "\UsersData\BackGrond")
    End Sub

    Private Sub BackGrondImg_MouseHover(sender As Object, e As EventArgs) Handles BackGrondImg.MouseHover

        On Error Resume Next

        ' Sets the hint text shown while the pointer rests on the picture.
        ToolTip1.SetToolTip(BackGrondImg, "كليك يمين لادارة الخلفيات")

    End Sub

#End Region

End Class
