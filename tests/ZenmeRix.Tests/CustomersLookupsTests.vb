''' <summary>
''' Customers, owners and the lookup dialogs. The data forms of these families bind
''' to typed tables whose names are decode calls, so they can't open here; these tests drive the
''' dialogs and tools that can.
''' </summary>
Public Class CustomersLookupsTests
    Inherits ProgramTest

    <Fact>
    Public Sub DialWritesTheDialCommandToThePortTheSettingNames()
        Dim port = Path.Combine(Dir, "modem")
        ' The dial port is a plain file path, so what is written to it can be read back. Clearing
        ' ComPort makes it open again on that name.
        ComName = port
        ComPort = Nothing
        ' The action runs once DialNumber is shown: it clicks Dial, then closes the window.
        WhenShown(Of DialNumber)(Sub(f)
                                     f.ButDial.PerformClick()
                                     f.Close()
                                 End Sub)
        ' The expected text joins country code, area code and number: 966 + 11 + 4567890 gives
        ' 966114567890, after "rcd tel ".
        DialNumber.Dial("4567890", False, "966", "11")
        ' Closing the port flushes and releases the file before it is read.
        ComPort.Close()
        ComPort = Nothing
        Assert.Equal("rcd tel 966114567890", File.ReadAllText(port))
    End Sub

    <Fact>
    Public Sub AShortNumberIsRefusedAndNothingIsSent()
        ComName = Path.Combine(Dir, "modem")
        ComPort = Nothing
        AnswerDialogs(DialogResult.OK)
        WhenShown(Of DialNumber)(Sub(f)
                                     f.ButDial.PerformClick()
                                     f.Close()
                                 End Sub)
        ' A four-digit number is refused with one message, and the port file is never created.
        DialNumber.Dial("1234", True, "966", "11")
        Assert.Single(Answered)
        Assert.False(File.Exists(ComName))
    End Sub

    <Fact>
    Public Sub TheInstalmentNoteIsSavedThroughItsProcedure()
        Query.RunDml("INSERT INTO Dofat (DofatID, Nots) VALUES (7, '')", False)
        Dim f As New NotsDof With {.dofid = 7}
        f.Show()
        ' The quote and the comma check that the note reaches the row unchanged.
        f.NoteTx.Text = "paid in cash, O'Neil"
        f.ButInsrt.PerformClick()
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal("paid in cash, O'Neil", Query.TxtFn("SELECT Nots FROM Dofat WHERE DofatID = 7", False))
    End Sub

    <Fact>
    Public Sub ThePrintChoiceGivesThreeAnswers()
        Dim answers As New List(Of DialogResult)
        ' Each run clicks one button: OK_Button gives OK, NO_Button gives No, and Cancel_Button
        ' gives Ignore.
        For Each pick In {"OK_Button", "NO_Button", "Cancel_Button"}
            WhenShown(Of PrntTyp)(Sub(f) CType(f.Controls.Find(pick, True)(0), Button).PerformClick())
            answers.Add(ZenmeRix.My.MyProject.Forms.PrntTyp.ShowDialog())
        Next
        Assert.Equal(New DialogResult() {DialogResult.OK, DialogResult.No, DialogResult.Ignore}, answers.ToArray())
    End Sub

    <Fact>
    Public Sub AClickInATabsCloseAreaRaisesCloseButtom()
        ' Fixed 150×24 tabs make the tab rectangles predictable.
        Dim tabs As New UserTabControl With {.Dock = DockStyle.Fill, .SizeMode = TabSizeMode.Fixed, .ItemSize = New Size(150, 24)}
        tabs.TabPages.Add("first")
        tabs.TabPages.Add("second")
        Dim host As New Form
        host.Controls.Add(tabs)
        host.Show()
        Dim closed As TabPage = Nothing
        AddHandler tabs.CloseButtom, Sub(p) closed = p
        Dim r = tabs.GetTabRect(1)
        ' With a height of 24, x is r.Right − 44, near the right end of the second tab, and y = 6
        ' is inside the strip; this falls in the close area.
        Dim inArea As New MouseEventArgs(MouseButtons.Left, 1, r.Right - r.Height - 20, 6, 0)
        ' OnMouseMove and OnMouseDown are protected, so they are invoked by reflection, with the
        ' move first as a real pointer would do.
        Dim callOn = Sub(name As String, e As MouseEventArgs) GetType(UserTabControl).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(tabs, {e})
        callOn("OnMouseMove", inArea)
        callOn("OnMouseDown", inArea)
        Assert.Same(tabs.TabPages(1), closed)
        closed = Nothing
        ' Five pixels inside the tab's left edge, over its text, so no close event is raised.
        Dim onText As New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, 6, 0)
        callOn("OnMouseMove", onText)
        callOn("OnMouseDown", onText)
        Assert.Null(closed)
        host.Close()
    End Sub

    <Fact>
    Public Sub PageSetupShowsTheMarginsTheOptionsKept()
        AnswerDialogs(DialogResult.OK) ' no printer here: its "No printers are installed." is answered
        AppIni.WriteString("Opt", "Top", "20")
        AppIni.WriteString("Opt", "Left", "9")
        ' Center 1 shows as the horizontal option checked; Top, Left and Copy fill the three
        ' number boxes.
        AppIni.WriteInteger("Opt", "Center", 1)
        AppIni.WriteInteger("Opt", "Copy", 3)
        Dim f = ZenmeRix.My.MyProject.Forms.PagSetup
        f.PrintrTyp = "Opt"
        f.Show()
        Application.DoEvents()
        Assert.Equal(New Decimal() {20, 9, 3}, {f.TopND.Value, f.LeftND.Value, f.CopyAddND.Value})
        Assert.True(f.HrozintlPag.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheWallpaperKeepsTheChosenPictureOrTheLogo()
        Dim pic = Path.Combine(Dir, "w.png")
        Using b As New Bitmap(4, 4)
            b.Save(pic, Imaging.ImageFormat.Png)
        End Using
        ' The kind set_backgrond with a picture path makes the wallpaper load that 4×4 picture.
        AppIni.WriteString("BackGrond", "kindview", "set_backgrond")
        AppIni.WriteString("BackGrond", "imgpath", pic)
        Dim host As New Form
        Dim wall As New BackGrond
        host.Controls.Add(wall)
        host.Show()
        Assert.True(wall.set_backgrond.Checked)
        Assert.Equal(New Size(4, 4), wall.BackGrondImg.Image.Size)
        ' The default button writes its own kind and unchecks the picture option.
        wall.defalt_backgrond.PerformClick()
        Assert.Equal("defalt_backgrond", AppIni.GetString("BackGrond", "kindview", ""))
        Assert.False(wall.set_backgrond.Checked)
        host.Close()
    End Sub

    <Fact>
    Public Sub AJpegPictureAddedToTheWallpaperFolderCanBeSetAsTheWallpaper()
        ' The wallpaper folder lies beside the program's assembly. The Guid name keeps the file
        ' from clashing with others, and it is deleted afterwards.
        Dim folder = Path.Combine(Path.GetDirectoryName(GetType(BackGrond).Assembly.Location), "UsersData", "BackGrond")
        Directory.CreateDirectory(folder)
        Dim pic = Path.Combine(folder, "w" & Guid.NewGuid().ToString("N") & ".jpeg")
        Using b As New Bitmap(6, 3)
            b.Save(pic, Imaging.ImageFormat.Jpeg)
        End Using
        Dim host As New Form
        Dim wall As New BackGrond
        host.Controls.Add(wall)
        host.Show()
        wall.auto_change.PerformClick()
        wall.set_backgrond.PerformClick()
        host.Close()
        File.Delete(pic)
        ' The stored path may use "\", so it is normalised and only the file names are compared.
        Assert.Equal(Path.GetFileName(pic), Path.GetFileName(AppIni.GetString("BackGrond", "imgpath", "").Replace("\", "/")))
    End Sub
End Class
