''' <summary>
''' Drives the launcher as a user does: the screens are the program's own default instances
''' (My.Forms), and their buttons are found by name and clicked. Each test starts with every
''' screen closed and the main menu on screen.
''' </summary>
<Collection("Screens")>
Public MustInherit Class Screens

    Friend Shared ReadOnly Property Forms As OmegaSquadronLauncher.My.MyProject.MyForms
        Get
            Return OmegaSquadronLauncher.My.MyProject.Forms
        End Get
    End Property

    Protected Sub New()
        For Each screen As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            screen.Dispose()
        Next
        Forms.MainForm.Show()
    End Sub

    Protected Shared Function Find(Of T As Control)(screen As Form, name As String) As T
        Return CType(screen.Controls.Find(name, True).Single(), T)
    End Function

    Protected Shared Sub Press(screen As Form, buttonName As String)
        Find(Of Button)(screen, buttonName).PerformClick()
    End Sub
End Class
