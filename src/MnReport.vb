''' <summary>
''' A report launcher form that clears StateText when it loads and hands every report button press
''' on to the main window. Its one click handler serves all 24 buttons. It finds the pressed button
''' by its Name and calls PerformClick on the MainAqar button of the same name, so the main window's
''' own handler does the report work.
''' </summary>
Public Class MnReport

    ''' <summary>
    ''' Runs on each load of the form, before the user can press any report button, so every report
    ''' starts with StateText empty.
    ''' </summary>
    Private Sub MnReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' StateText is shared, so this reset reaches every other reader.
        StateText = ""
    End Sub

    ''' <summary>
    ''' Each button runs the item of the same name in the main window's report menu (MReport).
    ''' </summary>
    Private Sub RB_Report_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_MstagryAmaer.Click, RB_MosafatAmaer.Click, RB_MstagryShaqq.Click, RB_MosafatShaqq.Click, RB_MstagryGrf.Click, RB_MosafatGrf.Click, RB_MstagryMahlat.Click, RB_MosafatMahlat.Click, RB_MstagryVill.Click, RB_MosafatVill.Click, RB_MstagryMrakez.Click, RB_MosafatMrakez.Click, RB_MstagryMard.Click, RB_MosafatMard.Click, RB_MstagryArady.Click, RB_MosafatArady.Click, RB_MstagryWrsh.Click, RB_MosafatWrsh.Click, RB_MstagryMstoda.Click, RB_MosafatMstoda.Click, RB_MstagryMathra.Click, RB_MosafatMathra.Click, RB_MstagryEstrha.Click, RB_MosafatEstrha.Click
        ' The case strings must match the control names exactly. A renamed button that is still in
        ' the Handles list falls through every case and does nothing. A sender that is not a
        ' Button makes CType throw.
        Select Case CType(sender, Button).Name
            ' PerformClick raises Click only when the target button can be selected, so a hidden
            ' or disabled MainAqar button makes the press do nothing.
            Case "RB_MstagryAmaer" : MainAqar.RB_MstagryAmaer.PerformClick()
            Case "RB_MosafatAmaer" : MainAqar.RB_MosafatAmaer.PerformClick()
            Case "RB_MstagryShaqq" : MainAqar.RB_MstagryShaqq.PerformClick()
            Case "RB_MosafatShaqq" : MainAqar.RB_MosafatShaqq.PerformClick()
            Case "RB_MstagryGrf" : MainAqar.RB_MstagryGrf.PerformClick()
            Case "RB_MosafatGrf" : MainAqar.RB_MosafatGrf.PerformClick()
            Case "RB_MstagryMahlat" : MainAqar.RB_MstagryMahlat.PerformClick()
            Case "RB_MosafatMahlat" : MainAqar.RB_MosafatMahlat.PerformClick()
            Case "RB_MstagryVill" : MainAqar.RB_MstagryVill.PerformClick()
            Case "RB_MosafatVill" : MainAqar.RB_MosafatVill.PerformClick()
            Case "RB_MstagryMrakez" : MainAqar.RB_MstagryMrakez.PerformClick()
            Case "RB_MosafatMrakez" : MainAqar.RB_MosafatMrakez.PerformClick()
            Case "RB_MstagryMard" : MainAqar.RB_MstagryMard.PerformClick()
            Case "RB_MosafatMard" : MainAqar.RB_MosafatMard.PerformClick()
            Case "RB_MstagryArady" : MainAqar.RB_MstagryArady.PerformClick()
            Case "RB_MosafatArady" : MainAqar.RB_MosafatArady.PerformClick()
            Case "RB_MstagryWrsh" : MainAqar.RB_MstagryWrsh.PerformClick()
            Case "RB_MosafatWrsh" : MainAqar.RB_MosafatWrsh.PerformClick()
            Case "RB_MstagryMstoda" : MainAqar.RB_MstagryMstoda.PerformClick()
            Case "RB_MosafatMstoda" : MainAqar.RB_MosafatMstoda.PerformClick()
            Case "RB_MstagryMathra" : MainAqar.RB_MstagryMathra.PerformClick()
            Case "RB_MosafatMathra" : MainAqar.RB_MosafatMathra.PerformClick()
            Case "RB_MstagryEstrha" : MainAqar.RB_MstagryEstrha.PerformClick()
            ' A new report needs three matching names: the button here, its entry in the Handles
            ' list, and a case naming the MainAqar button.
            Case "RB_MosafatEstrha" : MainAqar.RB_MosafatEstrha.PerformClick()
        End Select
    End Sub
End Class
