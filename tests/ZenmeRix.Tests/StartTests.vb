Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub TheTemplatesFirstAccountSignsInAndTheHomeSectionLoads()
        Assert.Contains("HOME:1", SettForm.SignAqar)
        AnswerDialogs(DialogResult.OK)
        ShowMessage("x", False, True, ZenmeRix.My.Resources.MsgInfo, Color.Blue)
        Assert.Equal(DialogResult.OK, ZenmeRix.My.MyProject.Forms.DialogMsg.DialogResult)
        Assert.Single(Answered)
    End Sub
End Class
