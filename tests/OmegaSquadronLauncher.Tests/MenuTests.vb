''' <summary>
''' Opens each menu screen, checks the menu hides, then closes it and checks the menu returns.
''' </summary>
Public Class MenuTests
    Inherits Screens

    <Theory>
    <InlineData("Omega")>
    <InlineData("Dragon")>
    <InlineData("Credits")>
    Public Sub MenuButtonShowsItsScreenAndClosingTheScreenBringsTheMenuBack(screenName As String)
        Dim shown As Form = Open(screenName)
        Assert.True(shown.Visible)
        Assert.False(Forms.MainForm.Visible)

        ' The title bar's close box.
        shown.Close()
        Assert.True(Forms.MainForm.Visible)
        ' Null shows the screen was closed, not just hidden.
        Assert.Null(Screen(shown.Name))
    End Sub
End Class
