' Lists the pictures stored for the current ItemID and TypID as thumbnails and shows one picture
' at a time in PicturViw, with pan, select, copy, rotate, zoom and print tools. Relatv fills a
' local table for the thumbnails and the dataset table behind ImageBS from one query, and picking
' a thumbnail moves ImageBS to the row with the same key. The cursor of PicturViw acts as the tool
' mode: Cross for selecting and Hand for panning. In select mode the mouse handlers record two
' corners, Paint turns them into SelectedPortion, and copy and print crop that rectangle with
' GetSelectedPortion. ZoomImage always scales from ImagAct, which ResetPic sets.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class Album
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mouse position at the press in pan mode; MouseMove measures the drag against it.
    ''' </summary>
    Private StartPoint As Point
    ''' <summary>
    ''' Set on a press in select mode and cleared only when pan or select is switched off, so the
    ''' selection outlives the mouse release; Paint, CopyPic and PrintPic act only while it is True.
    ''' </summary>
    Private DrawingInProgress As Boolean
    Private SelectedPortion As Rectangle
    ''' <summary>
    ''' xWork and yWork hold the press point, while wWork and hWork hold the opposite corner's X and
    ''' Y rather than a width and height; Paint derives the size from the two.
    ''' </summary>
    Private xWork As Integer
    Private yWork As Integer
    Private wWork As Integer
    Private hWork As Integer
    ''' <summary>
    ''' Path of the file last chosen in LoadPic.
    ''' </summary>
    Private MdPic As String
    ''' <summary>
    ''' Base image for ZoomImage, so each zoom level is computed from it instead of from the already
    ''' scaled picture.
    ''' </summary>
    Private ImagAct As Image
    ''' <summary>
    ''' Path that ResetPic reloads the picture from.
    ''' </summary>
    Private ImgSel As String
    ''' <summary>
    ''' VF is the browse state and VT the edit state. New, Edit, Delete and Print change only when
    ''' SettForm.SignAqar holds the matching entry; otherwise they keep their current state. Save
    ''' and Tnql always follow the flags.
    ''' </summary>
    Private Sub ControlAtBtn(ByVal VF As Boolean, ByVal VT As Boolean)
        Try
            If SettForm.SignAqar.Contains(tools2.decryp(133702)) Then
                BNew.Enabled = VF
            End If
            If SettForm.SignAqar.Contains(tools2.decryp(133724)) Then
                BEdt.Enabled = VF
            End If
            If SettForm.SignAqar.Contains(tools2.decryp(133746)) Then
                BDelt.Enabled = VF
            End If
            If SettForm.SignAqar.Contains(tools2.decryp(230094)) Then
                BPrnt.Enabled = VT
            End If

            BSav.Enabled = VT
            Tnql.Enabled = VF

            ListViewImg.Enabled = VF
            LoadPic.Enabled = VT

            ' The picture number can be typed only in the edit state, that is when VF is False.
            ImgNoTx.ReadOnly = VF
            ' BSav was just set to VT, so the BExt caption follows the edit state.
            If BSav.Enabled Then
                BExt.Text = tools2.decryp(132728)
            Else
                BExt.Text = tools2.decryp(132750)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' No mode is checked and the cursor is Default, so the mouse handlers do nothing until Pan or
    ''' Select is chosen; copy and print stay off until select mode is entered.
    ''' </summary>
    Private Sub InitPicTools()
        PicturViw.Cursor = Cursors.Default
        CopyPic.Enabled = False
        PanPic.Enabled = True
        PanPic.Checked = False
        PrintPic.Enabled = False
        PrntImg.Enabled = False
        ResetPic.Enabled = True
        RotatePic.Enabled = True
        SelectPic.Enabled = True
        SelectPic.Checked = False
        ZoomPic.Enabled = True
    End Sub
    ''' <summary>
    ''' A freshly shown picture is at its natural size, so 100 is marked as the current zoom.
    ''' </summary>
    Private Sub InitZoom()
        Zoom200.Checked = False
        Zoom100.Checked = True
        Z0M.Value = 100
        Zoom75.Checked = False
        Zoom50.Checked = False
        Zoom25.Checked = False
    End Sub
    Private Sub OpenFileImg_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileImg.FileOk
        If OpenFileImg.FileName <> Nothing Or OpenFileImg.FileName <> "" Then
            PicFileTx.Text = OpenFileImg.FileName
        End If
    End Sub
    Private Sub LoadPicstrm(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fs As FileStream = New FileStream(OpenFileImg.FileName, FileMode.Open, FileAccess.Read)
        Dim br As BinaryReader = New BinaryReader(fs)
        ' A Visual Basic array declaration gives the upper bound, so this holds fs.Length + 1
        ' bytes and Read fills the first fs.Length of them.
        Dim bytes(CInt(fs.Length)) As Byte

        br.Read(bytes, 0, CInt(fs.Length))
        fs.Close()
    End Sub
    ''' <summary>
    ''' With On Error Resume Next any failing statement is skipped, so one picture that cannot be
    ''' read does not end the loop over the rows.
    ''' </summary>
    Sub Relatv()
        On Error Resume Next
        Me.ListViewImg.Clear()
        Dim LstImge As New ImageList
        ListViewImg.LargeImageList = LstImge
        ' The image list stores every thumbnail at 80 by 60 pixels whatever the size of the source
        ' file.
        ListViewImg.LargeImageList.ImageSize = New Size(80, 60)
        Dim dt As New DataTable
        ' Cleared first so rows of a previously shown item are not kept alongside the new ones.
        ZenmeRixDataSet.Album.Rows.Clear()

        ImageTA.SelectCommand.Connection = Conn
        ImageTA.SelectCommand.CommandText = tools2.decryp(133768) & ItemID & tools2.decryp(133838) & TypID & tools2.decryp(133862)
        ' dt drives the thumbnails, while the dataset table feeds ImageBS. Both are filled by
        ' the same query.
        ImageTA.Fill(dt)
        ImageTA.Fill(ZenmeRixDataSet.Album)

        For Each row As DataRow In dt.Rows
            ' The file path is built from AlbumFilesLink and several column values of the row.
            Dim ImgU As String = AlbumAll.AlbumFilesLink & tools2.decryp(134396) & row(tools2.decryp(4828)).ToString & row(tools2.decryp(4758)).ToString & tools2.decryp(134402) & row(tools2.decryp(4838)).ToString & tools2.decryp(392302)
            Dim Thumb As New Bitmap(ImgU)
            ' The list keeps a copy and the bitmap read from the file is disposed, so the file is
            ' not held open by the thumbnail.
            LstImge.Images.Add(row(tools2.decryp(4726)).ToString, New Bitmap(Thumb))
            Thumb.Dispose()
            ' ImageKey carries the same key column that ItemSelectionChanged passes to
            ' ImageBS.Find.
            Dim LstVtm As New ListViewItem With {
                .Text = row(tools2.decryp(4838)).ToString,
                .ImageKey = row(tools2.decryp(4726)).ToString
                }
            Me.ListViewImg.Items.Add(LstVtm)
        Next row

    End Sub

    ''' <summary>
    ''' Relatv runs first so that ImageBS.Count reflects the loaded album; with no pictures at all
    ''' the form goes straight to adding a new one.
    ''' </summary>
    Private Sub Album_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Relatv()
            ControlAtBtn(True, False)
            If ImageBS.Count = 0 Then
                BNew.PerformClick()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' The event fires for the item being deselected as well as the one being selected, so the
    ''' position is set once for each.
    ''' </summary>
    Private Sub ListViewImg_ItemSelectionChanged(sender As Object, e As ListViewItemSelectionChangedEventArgs) Handles ListViewImg.ItemSelectionChanged
        Dim idx As Integer = ImageBS.Find(tools2.decryp(4726), e.Item.ImageKey)
        ImageBS.Position = idx
    End Sub

    Private Sub ZoomOut_Click(sender As Object, e As EventArgs)
        ' Grows the picture box by 50 by 25 pixels per call, and ZoomIw_Click shrinks it by the
        ' same step; the Point is converted to a Size.
        PicturViw.Size = CType(New Point(PicturViw.Size.Width + 50, PicturViw.Size.Height + 25), Size)
    End Sub

    Private Sub ZoomIw_Click(sender As Object, e As EventArgs)
        PicturViw.Size = CType(New Point(PicturViw.Size.Width - 50, PicturViw.Size.Height - 25), Size)
    End Sub

    Private Sub LoadPic_Click(sender As Object, e As EventArgs) Handles LoadPic.Click
        Try
            OpenFileImg.Filter = tools2.decryp(133898)
            OpenFileImg.Title = tools2.decryp(392314)
            If OpenFileImg.ShowDialog() = DialogResult.OK Then
                MdPic = OpenFileImg.FileName
                ' Only names ending in one of four extensions, compared in upper case, are shown;
                ' any other file is ignored without a message.
                If MdPic.ToUpper.EndsWith(tools2.decryp(392350)) Or MdPic.ToUpper.EndsWith(tools2.decryp(392362)) Or MdPic.ToUpper.EndsWith(tools2.decryp(392374)) Or MdPic.ToUpper.EndsWith(tools2.decryp(392386)) Then
                    ' The previous image is disposed before being replaced so its memory is
                    ' released at once.
                    If PicturViw.Image IsNot Nothing Then
                        PicturViw.Image.Dispose()
                        PicturViw.Image = Nothing
                    End If
                    ShowPictureCopy(MdPic)
                    InitPicTools()
                    InitZoom()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub


    ''' <summary>
    ''' Shows a copy of the picture file, so no stream stays open under the shown image and the
    ''' file stays free to be replaced or deleted.
    ''' </summary>
    Private Sub ShowPictureCopy(path As String)
        ' Both the stream and the decoded image are disposed at the end of the block, leaving only
        ' the independent Bitmap copy in PicturViw.
        Using fs As New FileStream(path, FileMode.Open, FileAccess.Read), StrmImg As Image = Image.FromStream(fs)
            PicturViw.Image = New Bitmap(StrmImg)
        End Using
    End Sub

    ''' <summary>
    ''' Leaves both modes off, reloads the picture from ImgSel, undoing rotation and zoom, and makes
    ''' the reloaded picture the new zoom base.
    ''' </summary>
    Private Sub ResetPic_Click(sender As Object, e As EventArgs) Handles ResetPic.Click
        PanPic.Checked = False
        SelectPic.Checked = False
        PicturViw.Cursor = Cursors.Default
        If PicturViw.Image IsNot Nothing Then
            PicturViw.Image.Dispose()
            PicturViw.Image = Nothing
            ShowPictureCopy(ImgSel)
            ImagAct = PicturViw.Image
            InitPicTools()
            InitZoom()
        End If
    End Sub

    Private Sub PicturViw_MouseDown(sender As Object, e As MouseEventArgs) Handles PicturViw.MouseDown
        ' The cursor set by SelectPic_Click or PanPic_Click decides which tool the press belongs
        ' to.
        If PicturViw.Cursor = Cursors.Cross Then
            DrawingInProgress = True
            xWork = e.Location.X
            yWork = e.Location.Y
            ' The opposite corner starts one pixel away, so a click without a drag gives a 1 by 1
            ' rectangle.
            wWork = e.Location.X + 1
            hWork = e.Location.Y + 1
        End If

        If PicturViw.Cursor = Cursors.Hand Then
            StartPoint = New Point(e.X, e.Y)
        End If
    End Sub

    Private Sub PicturViw_MouseMove(sender As Object, e As MouseEventArgs) Handles PicturViw.MouseMove
        If PicturViw.Cursor = Cursors.Cross Then
            If e.Button = MouseButtons.Left Then
                ' Only a left-button drag moves the free corner; Refresh repaints at once so the
                ' red outline follows the mouse.
                wWork = e.Location.X
                hWork = e.Location.Y
                PicturViw.Refresh()
            End If
        End If

        If PicturViw.Cursor = Cursors.Hand Then
            If e.Button = MouseButtons.Left Then
                ' AutoScrollPosition reads back negative and is set with positive values, so
                ' subtracting the read value adds the current offset: a press at X 100, a move to
                ' X 60 and a scroll reading of -30 give 40 + 30 = 70.
                Dim deltaX As Integer = StartPoint.X - e.X
                Dim deltaY As Integer = StartPoint.Y - e.Y
                Panel2.AutoScrollPosition = New Point(deltaX - Panel2.AutoScrollPosition.X, deltaY - Panel2.AutoScrollPosition.Y)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the x, y, w, h region of the source at 1:1 into a new w by h bitmap; a zero width or
    ''' height makes the Bitmap constructor throw.
    ''' </summary>
    Private Function GetSelectedPortion(e As Bitmap, x As Integer, y As Integer, w As Integer, h As Integer) As Bitmap
        Dim bmp As Bitmap = New Bitmap(w, h)

        Dim graphic As Graphics = Graphics.FromImage(bmp)

        graphic.DrawImage(e, New Rectangle(0, 0, w, h), x, y, w, h, GraphicsUnit.Pixel)

        graphic.Dispose()

        Return bmp
    End Function

    ''' <summary>
    ''' Any clipboard error is swallowed, so a failed copy gives no message.
    ''' </summary>
    Private Sub CopyPic_Click(sender As Object, e As EventArgs) Handles CopyPic.Click
        If DrawingInProgress Then
            Dim sourceImage As Bitmap = CType(PicturViw.Image, Bitmap)
            Dim c As Bitmap = GetSelectedPortion(sourceImage, SelectedPortion.X, SelectedPortion.Y, SelectedPortion.Width, SelectedPortion.Height)
            Try
                Clipboard.SetImage(c)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The two corners may be in any order, so each sign combination of w and h is turned into a
    ''' rectangle with a top-left origin and a positive size.
    ''' </summary>
    Private Sub PicturViw_Paint(sender As Object, e As PaintEventArgs) Handles PicturViw.Paint
        If DrawingInProgress Then
            Dim w As Integer = wWork - xWork
            Dim h As Integer = hWork - yWork
            ' For example a press at (50, 40) and a drag to (20, 10) give w = h = -30 and a 30 by
            ' 30 rectangle at (20, 10); when w or h is zero no branch matches and the previous
            ' rectangle stays.
            If w < 0 AndAlso h < 0 Then
                SelectedPortion = New Rectangle(New Point(wWork, hWork), New Size(Math.Abs(w), Math.Abs(h)))
            End If

            If w > 0 AndAlso h > 0 Then
                SelectedPortion = New Rectangle(New Point(xWork, yWork), New Size(w, h))
            End If

            If w < 0 AndAlso h > 0 Then
                SelectedPortion = New Rectangle(New Point(wWork, yWork), New Size(Math.Abs(w), h))
            End If

            If w > 0 AndAlso h < 0 Then
                SelectedPortion = New Rectangle(New Point(xWork, hWork), New Size(w, Math.Abs(h)))
            End If

            Try
                e.Graphics.DrawRectangle(Pens.Red, SelectedPortion)
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Turning pan on ends select mode and drops the selection; Invalidate repaints without the red
    ''' outline.
    ''' </summary>
    Private Sub PanPic_Click(sender As Object, e As EventArgs) Handles PanPic.Click
        Try
            If PanPic.Checked Then
                PanPic.Checked = False
                PicturViw.Cursor = Cursors.Default
            Else
                PanPic.Checked = True
                SelectPic.Checked = False
                CopyPic.Enabled = False
                PrintPic.Enabled = False
                PrntImg.Enabled = False
                DrawingInProgress = False
                PicturViw.Invalidate()
                PicturViw.Cursor = Cursors.Hand
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Copy and print are offered only in select mode, and leaving the mode drops the selection and
    ''' its outline.
    ''' </summary>
    Private Sub SelectPic_Click(sender As Object, e As EventArgs) Handles SelectPic.Click
        Try
            If SelectPic.Checked Then
                SelectPic.Checked = False
                CopyPic.Enabled = False
                PrintPic.Enabled = False
                PrntImg.Enabled = False
                DrawingInProgress = False
                PicturViw.Invalidate()
                PicturViw.Cursor = Cursors.Default
            Else
                SelectPic.Checked = True
                PanPic.Checked = False
                CopyPic.Enabled = True
                PrintPic.Enabled = True
                PrntImg.Enabled = True
                PicturViw.Cursor = Cursors.Cross
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' RotateFlip changes the image in place; assigning it back makes the box take the new size
    ''' after a 90 degree turn.
    ''' </summary>
    Private Sub RotatePic_Click(sender As Object, e As EventArgs) Handles RotatePic.Click
        Try

            If (PicturViw.Image IsNot Nothing) Then
                Dim Img As Image = PicturViw.Image
                Img.RotateFlip(RotateFlipType.Rotate90FlipNone)
                PicturViw.Image = Img
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' For example a 400 by 300 ImagAct at a value of 75 becomes 300 by 225; nothing happens while
    ''' ImagAct is Nothing.
    ''' </summary>
    Sub ZoomImage(ByRef ZoomValue As Integer)
        Try
            If ImagAct Is Nothing Then
                Exit Sub
            End If
            Dim b As New Bitmap(ImagAct, Convert.ToInt32(ImagAct.Width * ZoomValue / 100), Convert.ToInt32(ImagAct.Height * (ZoomValue / 100)))
            Dim g As Graphics = Graphics.FromImage(b)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            PicturViw.Image = Nothing
            PicturViw.Image = b
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Information, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Acts like a radio group, and the cast requires every drop-down entry to be a
    ''' ToolStripMenuItem.
    ''' </summary>
    Private Sub ZoomPic_DropDownItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ZoomPic.DropDownItemClicked
        For Each It As ToolStripMenuItem In ZoomPic.DropDownItems
            It.Checked = False
        Next
        DirectCast(e.ClickedItem, ToolStripMenuItem).Checked = True
    End Sub

    Private Sub Zoom200_Click(sender As Object, e As EventArgs) Handles Zoom200.Click
        ZoomImage(200)
    End Sub

    Private Sub Zoom100_Click(sender As Object, e As EventArgs) Handles Zoom100.Click
        ZoomImage(100)
    End Sub

    Private Sub Zoom75_Click(sender As Object, e As EventArgs) Handles Zoom75.Click
        ZoomImage(75)
    End Sub

    Private Sub Zoom50_Click(sender As Object, e As EventArgs) Handles Zoom50.Click
        ZoomImage(50)
    End Sub

    Private Sub Zoom25_Click(sender As Object, e As EventArgs) Handles Zoom25.Click
        ZoomImage(25)
    End Sub

    ''' <summary>
    ''' Printing needs a selection; the page itself is drawn by the PrintPage handler below.
    ''' </summary>
    Private Sub PrintPic_Click(sender As Object, e As EventArgs) Handles PrintPic.Click
        If DrawingInProgress Then
            PrintImgDocm.Print()
        End If
    End Sub

    ''' <summary>
    ''' The cropped selection goes through the clipboard and is drawn at the page origin, ignoring
    ''' margins, and the clipboard keeps the image after printing.
    ''' </summary>
    Private Sub PrintDocuments_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintImgDocm.PrintPage
        Dim sourceImage As Bitmap = CType(PicturViw.Image, Bitmap)
        Dim c As Bitmap = GetSelectedPortion(sourceImage, SelectedPortion.X, SelectedPortion.Y, SelectedPortion.Width, SelectedPortion.Height)

        Try
            Clipboard.SetImage(c)
        Catch ex As Exception
        End Try

        e.Graphics.DrawImage(Clipboard.GetImage(), 0, 0)
    End Sub


End Class
