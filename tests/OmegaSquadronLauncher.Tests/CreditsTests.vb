''' <summary>
''' Walks the credits screen: hidden note, alias button reveals it, back returns to the menu.
''' </summary>
Public Class CreditsTests
    Inherits Screens

    <Fact>
    Public Sub AliasButtonRevealsTheNoteAndBackReturnsToTheMenu()
        Dim credits As Form = Open("Credits")
        Assert.False(Find(Of Label)(credits, "secretCredits").Visible)

        Press(credits, "aliasbutton")
        Assert.True(Find(Of Label)(credits, "secretCredits").Visible)

        Press(credits, "CreditsBackBtn")
        Assert.True(Forms.MainForm.Visible)
        ' Null shows that back closed the screen rather than hiding it.
        Assert.Null(Screen("creditsform"))
    End Sub
End Class
