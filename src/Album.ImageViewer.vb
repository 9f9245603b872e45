' Shows and manages the pictures of an album record on this form. PicFileTx_TextChanged loads the
' picture into PicturViw and sets SavePath, which BEdt and BSav later read. BNew or BEdt must run
' before BSav: they set IDImg, CurImgPath and the Add_New caption, and BSav uses that caption to
' choose between an update and an insert. Toolbar items forward to hidden buttons through
' PerformClick, and the zoom controls all end in ZoomImage.
Imports System.IO


Partial Public Class Album
    Inherits System.Windows.Forms.Form

    Private ReadOnly QueryCLK As New ClssQyery
    ''' <summary>
    ''' IDImg holds the image number at the time editing began: 0 for a new record, the shown number
    ''' for an edit. BSav compares it with ImgNoTx.
    ''' </summary>
    Dim Strlin As String, Rslt As String, IDImg As Integer
    ''' <summary>
    ''' CurImgPath is the file path captured when editing begins. SavePath is the file currently
    ''' shown, which is the one BSav copies.
    ''' </summary>
    Dim CurImgPath As String, SavePath As String
    Dim ChngerQhro As Image, PicPatch As String

    Private Sub PicFileTx_TextChanged(sender As Object, e As EventArgs) Handles PicFileTx.TextChanged
        ' Any failure, such as a missing file, skips to the next statement. If Image.FromFile
        ' fails, PicturViw keeps its previous image.
        On Error Resume Next
        If Tnql.Enabled = True Then
            ' When Tnql is enabled, the path is built from the album folder and fields of the
            ' current ImageBS row. Otherwise the typed text is used as the path.
            SavePath = AlbumAll.AlbumFilesLink & StrBank.GetStr(134396) & ImageBS.Current(StrBank.GetStr(4828)) & ImageBS.Current(StrBank.GetStr(4758)) & StrBank.GetStr(134402) & ImageBS.Current(StrBank.GetStr(4838)) & StrBank.GetStr(392302)
        Else
            SavePath = PicFileTx.Text
        End If
        Dim OldImg As Image = PicturViw.Image
        PicturViw.Image = Image.FromFile(SavePath)
        ' The old image is disposed only if it was really replaced. After a failed load, OldImg is
        ' still the displayed image, so it is kept.
        If Not OldImg Is Nothing AndAlso Not OldImg Is PicturViw.Image Then OldImg.Dispose()
        ChngerQhro = PicturViw.Image
        InitPicTools() : InitZoom()
    End Sub

    Private Sub Zoom150_Click(sender As Object, e As EventArgs) Handles Zoom150.Click
        ZoomImage(150)
    End Sub

    Private Sub Zoom250_Click(sender As Object, e As EventArgs) Handles Zoom250.Click
        ZoomImage(250)
    End Sub

    Private Sub Zoom300_Click(sender As Object, e As EventArgs) Handles Zoom300.Click
        ZoomImage(300)
    End Sub

    Private Sub Zoom400_Click(sender As Object, e As EventArgs) Handles Zoom400.Click
        ZoomImage(400)
    End Sub

    Private Sub Zoom500_Click(sender As Object, e As EventArgs) Handles Zoom500.Click
        ZoomImage(500)
    End Sub


    Private Sub Bhid_Click(sender As Object, e As EventArgs) Handles Bhid.Click
        Try
            ' Toggles the list's visibility and swaps the arrow icon to match the new state.
            If ListViewImg.Visible = False Then ListViewImg.Visible = True Else ListViewImg.Visible = False
            If ListViewImg.Visible = True Then
                Bhid.Image = My.Resources.Rewind16
            Else
                Bhid.Image = My.Resources.Forward16
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub Z00M_ButtonClick(sender As Object, e As EventArgs) Handles Z00M.ButtonClick
        ' Each click adds 25 while the value is below 500, for example 475 to 500. Setting Value
        ' raises ValueChanged, which applies the zoom.
        If Z0M.Value < 500 Then Z0M.Value += 25
    End Sub

    Private Sub Z00M_DropDownOpening(sender As Object, e As EventArgs) Handles Z00M.DropDownOpening
        ' The drop-down only reveals and focuses Z0M. Leaving it or moving the mouse away hides it
        ' again.
        Z0M.Visible = True
        Z0M.Focus()
    End Sub

    Private Sub PanImg_Click(sender As Object, e As EventArgs) Handles PanImg.Click
        ' Toolbar items forward to the hidden buttons, so those buttons' handlers do the actual
        ' work.
        PanPic.PerformClick()
    End Sub

    Private Sub RotatImg_Click(sender As Object, e As EventArgs) Handles RotatImg.Click
        RotatePic.PerformClick()
    End Sub

    Private Sub SelectImg_Click(sender As Object, e As EventArgs) Handles SelectImg.Click
        SelectPic.PerformClick()
    End Sub

    Private Sub PrntImg_Click(sender As Object, e As EventArgs) Handles PrntImg.Click
        PrintPic.PerformClick()
    End Sub


    Private Sub Z0M_ValueChanged(sender As Object, e As EventArgs) Handles Z0M.ValueChanged
        ZoomImage(Z0M.Value)
    End Sub


    Private Sub Z0M_MouseLeave(sender As Object, e As EventArgs) Handles Z0M.MouseLeave
        Z0M.Visible = False
    End Sub

    Private Sub PanPic_CheckedChanged(sender As Object, e As EventArgs) Handles PanPic.CheckedChanged
        ' The toolbar item is highlighted with WinBCol while its mode is checked.
        If PanPic.Checked = True Then PanImg.BackColor = WinBCol Else PanImg.BackColor = NavBCol
    End Sub

    Private Sub SelectPic_CheckedChanged(sender As Object, e As EventArgs) Handles SelectPic.CheckedChanged
        If SelectPic.Checked = True Then SelectImg.BackColor = WinBCol Else SelectImg.BackColor = NavBCol
    End Sub

    Private Sub ResetImg_Click(sender As Object, e As EventArgs) Handles ResetImg.Click
        ResetPic.PerformClick()
    End Sub

    Private Sub Z0M_Leave(sender As Object, e As EventArgs) Handles Z0M.Leave
        Z0M.Visible = False
    End Sub

    Private Sub BNew_Click(sender As Object, e As EventArgs) Handles BNew.Click
        Try
            ImageBS.AddNew()
            Add_New.Text = "Add New"
            MalkIDTx.Text = MalkID
            ' An IDImg of 0 guarantees that BSav sees the number as changed and checks it for
            ' duplicates.
            IDImg = 0

            ' The suggested number is the query's integer plus one. If the query returns 4, the
            ' field shows 5.
            ImgNoTx.Text = QueryCLK.IntFn(StrBank.GetStr(134302) & ToInt(ItemID, 0) & StrBank.GetStr(133838) & TypID & StrBank.GetStr(133862), False) + 1
            ControlAtBtn(False, True)
            LoadPic.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BPrnt_Click(sender As Object, e As EventArgs) Handles BPrnt.Click
        Try
            ' Like BNew, this ends by triggering LoadPic.
            LoadPic.PerformClick()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BEdt_Click(sender As Object, e As EventArgs) Handles BEdt.Click
        Try
            CurImgPath = SavePath
            PicPatch = SavePath
            IDImg = ToInt(ImgNoTx.Text, 0)
            Add_New.Text = "Edit"
            ' Only paths ending in one of four StrBank suffixes are reloaded. The displayed image
            ' is disposed first, because Image.FromFile keeps its file locked until disposal.
            If PicPatch.ToUpper.EndsWith(StrBank.GetStr(392350)) Or PicPatch.ToUpper.EndsWith(StrBank.GetStr(392362)) Or PicPatch.ToUpper.EndsWith(StrBank.GetStr(392374)) Or PicPatch.ToUpper.EndsWith(StrBank.GetStr(392386)) Then
                If Not PicturViw.Image Is Nothing Then PicturViw.Image.Dispose() : PicturViw.Image = Nothing
                ShowPictureCopy(PicPatch)
            End If
            ControlAtBtn(False, True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BSav_Click(sender As Object, e As EventArgs) Handles BSav.Click
        Try
            ' Rslt is preset to the expected result string, so the Finally block stays silent on
            ' the early Exit Sub paths below.
            Rslt = StrBank.GetStr(130146)
            If ToInt(ImgNoTx.Text, 0) = 0 Then ShowMessage(StrBank.GetStr(392398), False, False, My.Resources.Warning16, Color.Blue) : ImgNoTx.Focus() : Exit Sub
            ' A path shorter than 3 characters counts as no picture, and the user is sent back to
            ' LoadPic.
            If Len(SavePath) < 3 Then ShowMessage(StrBank.GetStr(135020), False, False, My.Resources.Warning16, Color.Blue) : LoadPic.PerformClick() : Exit Sub
            ' The number is checked only if it differs from IDImg. If the count query returns 1 or
            ' more, ImgNoTx is replaced with the first query's integer plus one.
            If Not ToInt(ImgNoTx.Text, 0) = IDImg Then If Not QueryCLK.IntFn(StrBank.GetStr(135078) & ToInt(ItemID, 0) & StrBank.GetStr(133838) & TypID & StrBank.GetStr(135172) & ToInt(ImgNoTx.Text, 0), False) < 1 Then ImgNoTx.Text = QueryCLK.IntFn(StrBank.GetStr(134302) & ToInt(ItemID, 0) & StrBank.GetStr(133838) & TypID & StrBank.GetStr(133862), False) + 1
            ' The target file path is built from the album folder, TypID, ItemID and the final
            ' image number.
            Dim SecPath As String = AlbumAll.AlbumFilesLink & StrBank.GetStr(134396) & TypID & ItemID & StrBank.GetStr(134402) & ImgNoTx.Text & StrBank.GetStr(392302)
            If Add_New.Text = "Edit" Then
                ' Single quotes in the path are doubled so that the SQL text stays well formed.
                Strlin = StrBank.GetStr(134428) & ToInt(MalkIDTx.Text, 0) & StrBank.GetStr(134484) & ToInt(AqarIDTx.Text, 0) _
                          & StrBank.GetStr(134510) & ToInt(AlbumAll.SernumTBL, 0) & StrBank.GetStr(134540) & ToInt(AlbumAll.SubSernum, 0) _
                          & StrBank.GetStr(392442) & SecPath.Replace("'", "''") & StrBank.GetStr(134628) & TypID _
                          & StrBank.GetStr(134652) & ToInt(ImgNoTx.Text, 0) & StrBank.GetStr(134684) & ToInt(ItemIDTx.Text, 0)

                Rslt = QueryCLK.RunDml(Strlin, False)
                ' A non-matching result leaves Rslt set, and the Finally block then shows it.
                If Not Rslt = StrBank.GetStr(130146) Then Exit Sub
                ' When a different file was loaded during editing, the file recorded at edit start
                ' is deleted.
                If Not CurImgPath = SavePath Then System.IO.File.Delete(CurImgPath)
            Else
                Strlin = StrBank.GetStr(392472) & ToInt(MalkID, 0) & StrBank.GetStr(130114) & ToInt(ItemID, 0) _
                          & StrBank.GetStr(130114) & ToInt(AlbumAll.SernumTBL, 0) & StrBank.GetStr(130114) & ToInt(AlbumAll.SubSernum, 0) _
                          & StrBank.GetStr(130120) & SecPath.Replace("'", "''") & StrBank.GetStr(130128) & TypID _
                          & StrBank.GetStr(134918) & ToInt(ImgNoTx.Text, 0) & StrBank.GetStr(134926)
                Rslt = QueryCLK.RunDml(Strlin, False)
                If Not Rslt = StrBank.GetStr(130146) Then Exit Sub
                ' After an insert, ItemIDTx receives the integer the query returns for this item,
                ' type and number.
                ItemIDTx.Text = QueryCLK.IntFn(StrBank.GetStr(135206) & ToInt(ItemID, 0) & StrBank.GetStr(133838) & TypID & StrBank.GetStr(135172) & ToInt(ImgNoTx.Text, 0), False)
            End If
            ' When the source is already the target file, no copy is made.
            If Not SavePath = SecPath Then FileCopy(SavePath, SecPath)
            ' The controls return to browsing mode only after both the database write and the file
            ' copy have succeeded.
            Relatv()
            ControlAtBtn(True, False)
        Catch ex As Exception
            ' Storing the message in Rslt lets the single MsgBox in Finally report both query
            ' failures and exceptions.
            Rslt = ex.Message
        Finally
            If Not Rslt = StrBank.GetStr(130146) Then MsgBox(Rslt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    Private Sub BExt_Click(sender As Object, e As EventArgs) Handles BExt.Click
        Try
            ' When BExt shows the StrBank 132728 caption, the pending ImageBS edit is cancelled
            ' and the buttons are restored. The form closes only if no rows remain; any other
            ' caption closes the form directly.
            If BExt.Text = StrBank.GetStr(132728) Then
                ImageBS.CancelEdit()
                ControlAtBtn(True, False)
                If ImageBS.Count = 0 Then Close()
            Else
                Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, MainAqar.Text)
        End Try
    End Sub
End Class
