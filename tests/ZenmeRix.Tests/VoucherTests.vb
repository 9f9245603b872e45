''' <summary>
''' The voucher dialogs as MnAccont opens them. SandK, SandS and DofatEgr bind their controls to the
''' typed DataSet's tables by plain name (Snd_Kabd, Snd_Sarf, DofatTble), which are decode calls at run
''' time, so under Mono their windows never map and they can't open here (the README's "What can't run here").
''' </summary>
Public Class VoucherTests
    Inherits ProgramTest

    ''' <summary>
    ''' The range is the first and last day of one month, so the expected strings below are fixed;
    ''' the refusal test swaps the two to put the end before the start.
    ''' </summary>
    Private Shared ReadOnly March1 As New Date(2026, 3, 1)
    Private Shared ReadOnly March31 As New Date(2026, 3, 31)

    ''' <summary>MnAccont's RB_BahsHarktSandoq opens a new Viw_HarktSandoq and reads its strings after OK.</summary>
    Private Function OpenViw() As Viw_HarktSandoq
        Dim f As New Viw_HarktSandoq
        f.Show()
        ' DoEvents after Show lets the new window's pending messages pass before the date pickers
        ' are set.
        Application.DoEvents()
        f.DatMen.Value = March1
        f.DatTo.Value = March31
        Return f
    End Function

    <Fact>
    Public Sub CashMovementFilterGivesTheDateRangeTheDayBeforeAndThePaymentWay()
        Using f = OpenViw()
            ' Index 1 gives an exact PayWay match; index 2 in the next test gives a LIKE on the
            ' cheque word instead.
            f.PayWayCB.SelectedIndex = 1
            f.OK_Button.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.Equal(" AND  BenDat BETWEEN '03/01/2026' AND  '03/31/2026' ", f.DatSt_Str)
            ' Only the end is checked: it is the day before the range start, which here rolls back
            ' into the previous month.
            Assert.EndsWith(" AND  '02/28/2026' ", f.DatPrv_Str)
            Assert.Equal(" AND PayWay = 'نقدي' ", f.PayWay_Str)
            ' A payment way that is not a cheque adds no bank clause.
            Assert.Equal("", f.Bank_Str)
            Assert.Equal("Rpt_HarktSandoq2", f.RepNam_Str)
        End Using
    End Sub

    <Fact>
    Public Sub CashMovementFilterOfChequesNamesTheBankTyped()
        Using f = OpenViw()
            Assert.Equal("الكل", f.PayWayCB.Text)
            f.PayWayCB.SelectedIndex = 2
            ' Controls.Find with True searches nested containers too, so BankCB is found wherever
            ' it sits.
            Dim bank = DirectCast(f.Controls.Find("BankCB", True)(0), ComboBox)
            Assert.True(bank.Visible)
            bank.Text = "بنك البلاد"
            f.OK_Button.PerformClick()
            Assert.Equal(" AND PayWay LIKE '%شيك%' ", f.PayWay_Str)
            Assert.Equal(" AND Bank = 'بنك البلاد' ", f.Bank_Str)
        End Using
    End Sub

    <Fact>
    Public Sub CashMovementFilterRefusesAnEndDateBeforeTheStart()
        ' The refusal shows a message; answering OK closes it so PerformClick returns, and
        ' Answered records that it appeared.
        AnswerDialogs(DialogResult.OK)
        Using f = OpenViw()
            f.DatMen.Value = March31
            f.DatTo.Value = March1
            f.OK_Button.PerformClick()
            Assert.Equal(DialogResult.None, f.DialogResult)
            Assert.NotEmpty(Answered)
        End Using
    End Sub

    ''' <summary>MnAccont's search buttons: BuildSearchFilter shows SndSerch and builds SearchFilter from it.</summary>
    <Fact>
    Public Sub VoucherSearchBuildsTheFilterFromTheNumberAndTheDates()
        Dim dlg = ZenmeRix.My.MyProject.Forms.SndSerch
        ' Without this, Answerer would cancel SndSerch; the act runs from a timer tick while the
        ' modal loop is running.
        WhenShown(Of SndSerch)(Sub(f)
                                   f.NoMenTx.Text = "15"
                                   f.DatCB.Checked = True
                                   f.DatMen.Value = March1
                                   f.DatTo.Value = March31
                                   f.OK_Button.PerformClick()
                               End Sub)
        BuildSearchFilter("No", "Name", "Snd_Kabd", "Moqabl", "SandNo", True, False, False)
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
        ' The number becomes a LIKE with wildcards on the given column, and the checked dates
        ' become inclusive bounds on BillDat.
        Assert.Equal(" AND ( SandNo LIKE '%15%')  AND ( BillDat >= '03/01/2026' AND BillDat <= '03/31/2026' )", SearchFilter)
    End Sub

    <Fact>
    Public Sub VoucherSearchByTheClientClosesTheBracketItOpens()
        WhenShown(Of SndSerch)(Sub(f)
                                   f.NoMenTx.Text = ""
                                   f.DatCB.Checked = False
                                   f.AmelIDTx.Text = "3"
                                   f.OK_Button.PerformClick()
                               End Sub)
        BuildSearchFilter("No", "Name", "Snd_Kabd", "Moqabl", "SandNo", True, False, False)
        ' The default SndSerch instance keeps its text between tests, so the client ID is cleared
        ' here.
        ZenmeRix.My.MyProject.Forms.SndSerch.AmelIDTx.Text = ""
        ' The client clause is qualified with the table name passed to BuildSearchFilter.
        Assert.Equal(" AND ( Snd_Kabd.AmelId = 3 ) ", SearchFilter)
    End Sub

    <Fact>
    Public Sub VoucherSearchWithNoCriterionStaysOpen()
        ' OK answers the message that refuses an empty search.
        AnswerDialogs(DialogResult.OK)
        Using f As New SndSerch
            f.Show()
            Application.DoEvents()
            Assert.True(f.NoPanel.Visible)
            f.OK_Button.PerformClick()
            Assert.Equal(DialogResult.None, f.DialogResult)
            Assert.NotEmpty(Answered)
        End Using
    End Sub
End Class
