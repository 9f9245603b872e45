Imports AtiHqc5ImvPlXPnd3X
Partial Public Class Akod
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DmlSql and DmlResult carry the batch and its outcome out of AddToPayCls. The Dofa* pairs
    ''' hold each installment's exact amount and its truncated amount.
    ''' </summary>
    Private DmlSql As String
    Private DmlResult As String
    ''' <summary>
    ''' Holds the Name of the toolbar button that started the edit (BEdt, BNew or BReNew), compared
    ''' by name elsewhere.
    ''' </summary>
    Private EditMode As String
    Private FirstDofatDP As System.Windows.Forms.DateTimePicker
    Private PirodInterval As String
    Private PirodTypText As String
    Private PirodLength As Double
    Private DofatCount As Double
    Private DofaMonte As Double
    Private DofaMonteFix As Double
    Private DofaVat As Double
    Private DofaVatFix As Double
    Private PrevMonte As Double
    Private PrevVat As Double

    ''' <summary>
    ''' (True, False) is the browsing state and (False, True) the editing state. Buttons gated by
    ''' SettForm.SignAqar are left untouched when the permission is missing. EditMode must be set
    ''' before the editing call, because the renewal setup depends on it.
    ''' </summary>
    Private Sub SetComponents(ByVal IsReadOnly As Boolean, ByVal FuturEnabled As Boolean)
        Try

            If Not SettForm.SignAqar.Contains(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(214128)) Then
                ' Close does not return early, so the rest of this method still runs on a form
                ' that is closing.
                Me.Close()
            End If
            If SettForm.SignAqar.Contains(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(230354)) Then
                Me.BReNew.Enabled = IsReadOnly
            End If
            If SettForm.SignAqar.Contains(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(230400)) Then
                Me.ButAkdEnd.Enabled = IsReadOnly
            End If
            If SettForm.SignAqar.Contains(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(230378)) Then
                Me.BPrnt.Enabled = IsReadOnly
            End If
            Me.BNew.Enabled = IsReadOnly
            Me.BSav.Enabled = FuturEnabled
            Me.BFind.Enabled = IsReadOnly
            Me.BEdt.Enabled = IsReadOnly
            Me.BDofat.Enabled = IsReadOnly
            Me.Tnql.Enabled = IsReadOnly
            Me.AqarNoTx.ReadOnly = IsReadOnly
            Me.AqarNamATx.ReadOnly = IsReadOnly
            Me.EgarNoTaxTx.ReadOnly = IsReadOnly
            Me.VatTaxTx.ReadOnly = IsReadOnly
            Me.NotsTx.ReadOnly = IsReadOnly

            Me.AqarBros.Enabled = FuturEnabled
            Me.AmelBros.Enabled = FuturEnabled
            Me.AmelNew.Enabled = FuturEnabled
            Me.BPirod.Enabled = FuturEnabled
            Me.Butadd.Enabled = FuturEnabled
            Me.DatDb.Enabled = FuturEnabled
            Me.DatTx.Visible = IsReadOnly

            Me.AkdTypCB.Enabled = FuturEnabled
            Me.AkdNoTx.ReadOnly = IsReadOnly
            Me.Start_egarDP.Enabled = FuturEnabled
            Me.End_egarDP.Enabled = FuturEnabled
            Me.Start_egarTx.Visible = IsReadOnly
            Me.End_egarTx.Visible = IsReadOnly
            ' Editing and renewal lock the pickers, so the contract keeps its existing parties.
            If Me.EditMode = Me.BEdt.Name And FuturEnabled = True Then
                Me.AqarBros.Enabled = False
                Me.AmelBros.Enabled = False
                Me.AmelNew.Enabled = False
            End If
            ' A renewal remembers the current totals, shows them in the captions and zeroes the
            ' entry boxes, so only the added amount is typed. Insertako adds the two amounts back
            ' together.
            If Me.EditMode = Me.BReNew.Name And FuturEnabled = True Then
                Me.PrevMonte = ToDbl(Me.MonteTx.Text)
                Me.PrevVat = ToDbl(Me.VatTaxTx.Text)
                Me.EgarNoTaxL.Text = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(316642) + Me.EgarNoTaxTx.Text
                Me.VatTaxL.Text = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139948) & VatPercent & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(316666) & Me.PrevVat
                Me.MonteL.Text = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(316678) & Me.PrevMonte
                Me.EgarNoTaxTx.Text = 0
                Me.VatTaxTx.Text = 0
                Me.AqarBros.Enabled = False
                Me.AmelBros.Enabled = False
                Me.AmelNew.Enabled = False

            Else
                Me.PrevMonte = 0
                Me.PrevVat = 0
                Me.EgarNoTaxL.Text = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(314122)
                Me.VatTaxL.Text = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139948) & VatPercent & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139982)
                Me.MonteL.Text = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(136622)
            End If

            ' BBck reads this caption to decide between cancelling and closing. The caption
            ' follows BReNew.Enabled, which is only changed when the user has that permission.
            If Me.BReNew.Enabled = False Then
                Me.BExt.Text = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132728)

            Else
                Me.BExt.Text = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(132750)

            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub


    ''' <summary>
    ''' Numbers the new installments after the ones the header already has and builds one insert per
    ''' installment plus the link updates. All of it runs as one batch. The last row is then
    ''' rewritten to absorb the rounding and carry the contract's end date. NewRunning is set only
    ''' when both batches succeed.
    ''' </summary>
    Private Sub AddToPayCls()
        Dim DateEnd As String = Nothing
        Try
            Me.DmlResult = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146)
            Me.DmlSql = ""
            Dim PayCount As Integer = Me.AkdQry.IntFn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(316732) & Me.DofatIDTx.Text, False)
            For i As Double = 0 To Me.DofatCount - 1
                ' Numbering continues after the existing installments: with 12 already present, i
                ' = 0 becomes 13.
                Dim pc As String = CStr(i + 1 + ToInt(CStr(PayCount), 0))
                ' Installment i starts i times PirodLength intervals after the first date. With
                ' "m", 1 and a first date of 1 Jan, i = 2 starts on 1 Mar.
                Dim pDST As Date = DateAdd(Me.PirodInterval, Me.PirodLength * i, Me.FirstDofatDP.Value)
                Dim DateStr As String = pDST.ToString(DateFmt)
                ' For this one period type, an installment ends the day before the next one
                ' starts, so a 1 Jan monthly installment ends on 31 Jan.
                If Me.PirodTypText = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139262) Then
                    pDST = DateAdd(Me.PirodInterval, Me.PirodLength * (i + 1), Me.FirstDofatDP.Value)
                    pDST = pDST.AddDays(-1)
                    DateEnd = pDST.ToString(DateFmt)
                End If
                Me.DmlSql &= iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(316836) & ToInt(Me.DofatIDTx.Text, 0) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) _
                    & ToInt(pc, 0) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) & FormatDate(DateStr, iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142192)) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) _
                    & FormatDate(DateEnd, iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142192)) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130120) & DateStr & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130128) _
                    & DateEnd & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(134918) & ToDbl(CStr(Me.DofaMonteFix)) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130114) _
                    & ToDbl(CStr(Me.DofaVatFix)) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317054)
            Next
            ' The final end date written to the last row is the contract's own end, not the
            ' computed one.
            If Me.PirodTypText = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(139262) Then DateEnd = Me.End_egarDP.Value.ToString(DateFmt)
            If Me.AqarIdMultiTx.Text.Length > 1 Then
                For Each Aq As String In AqarIdMultiTx.Text.Split(","c)
                    Me.DmlSql &= iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317064) & TypTx.Text & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317086) & AkdNoTx.Text & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317116) & ToInt(Replace(Aq, TypTx.Text, ""), 0)
                Next
            End If
            Me.DmlResult = Me.AkdQry.RunDml(Me.DmlSql, False)
            If Me.DmlResult <> iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then Exit Sub
            Dim LastID As Integer = Me.AkdQry.IntFn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317174) & Me.DofatIDTx.Text, False)
            ' The last installment gets its truncated amount plus every dropped fraction. Example:
            ' 10000 over 3 gives 3333 each, the fractions add up to 1, so the rows are 3333, 3333
            ' and 3334, totalling 10000.
            Me.DmlSql = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317274) _
                & ToDbl(CStr(((Me.DofaMonte - Me.DofaMonteFix) * Me.DofatCount) + Me.DofaMonteFix)) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317338) _
                & ToDbl(CStr(((Me.DofaVat - Me.DofaVatFix) * Me.DofatCount) + Me.DofaVatFix)) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317364) _
                & FormatDate(DateEnd, iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142192)) & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(317388) & DateEnd & iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(142364) _
                & CStr(LastID)
            Me.DmlResult = Me.AkdQry.RunDml(Me.DmlSql, False)
            If Me.DmlResult <> iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(130146) Then Exit Sub

            NewRunning = True
        Catch ex As Exception
            ' The exception text becomes DmlResult, which Insertako shows when NewRunning stays
            ' False.
            Me.DmlResult = ex.Message
        End Try
    End Sub

End Class
