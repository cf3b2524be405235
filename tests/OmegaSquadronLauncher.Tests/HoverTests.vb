''' <summary>
''' Shows each form of My.Forms in turn and checks that every button but the alias one swaps from
''' its dark image to the light one and back.
''' </summary>
Public Class HoverTests
    Inherits Screens

    <Fact>
    Public Sub EveryButtonTurnsLightUnderTheMouseAndDarkAgainWhenItLeaves()
        For Each owner As Form In Forms.GetType().GetProperties().Select(Function(p) CType(p.GetValue(Forms), Form))
            owner.Show()
            Dim buttons = owner.Controls.OfType(Of Button)().Where(Function(b) b.Name <> "aliasbutton").ToArray()
            Assert.NotEmpty(buttons)
            For Each button As Button In buttons
                ' The tag is the resource name NamedImages set, since every image is the same
                ' placeholder.
                Dim dark As String = CStr(button.BackgroundImage.Tag)
                Assert.EndsWith("btndark", dark)
                Hover(button, True)
                Assert.Equal(dark.Replace("dark", "light"), button.BackgroundImage.Tag)
                Hover(button, False)
                Assert.Equal(dark, button.BackgroundImage.Tag)
            Next
            owner.Dispose()
        Next
    End Sub
End Class
