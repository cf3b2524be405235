Public Class MenuTests
    Inherits Screens

    <Fact>
    Public Sub OmegaSquadronButtonShowsTheListAndClosingItBringsTheMenuBack()
        Press(Forms.MainForm, "OmegaBtn")
        Assert.True(Forms.omegaform.Visible)
        Assert.False(Forms.MainForm.Visible)

        Forms.omegaform.Close()
        Assert.True(Forms.MainForm.Visible)
    End Sub
End Class
