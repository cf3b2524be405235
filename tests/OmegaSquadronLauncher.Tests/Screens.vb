' The screens are shared by every test, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the launcher as a user does: the screens are the program's own default instances
''' (My.Forms), and their buttons are found by name and clicked. Each test starts with every
''' screen closed and the main menu on screen.
''' </summary>
Public MustInherit Class Screens

    Friend Shared ReadOnly Property Forms As OmegaSquadronLauncher.My.MyProject.MyForms
        Get
            Return OmegaSquadronLauncher.My.MyProject.Forms
        End Get
    End Property

    Shared Sub New()
        NamedImages.Install()
    End Sub

    Protected Sub New()
        For Each screen As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            screen.Dispose()
        Next
        Forms.MainForm.Show()
    End Sub

    ''' <summary>The open screen of that name, as the program itself showed it.</summary>
    Protected Shared Function Screen(name As String) As Form
        Return Application.OpenForms(name)
    End Function

    ''' <summary>Presses the menu's button for a screen (Omega, Dragon or Credits) and returns the screen.</summary>
    Protected Shared Function Open(screenName As String) As Form
        Press(Forms.MainForm, screenName & "Btn")
        Return Screen(screenName.ToLower() & "form")
    End Function

    ''' <summary>Picks a row on a mission list (Omega or Dragon), presses BRIEFING and returns the briefing.</summary>
    Protected Shared Function OpenBriefing(listName As String, row As Integer, briefingName As String) As Form
        Dim list As Form = Open(listName)
        Find(Of ListBox)(list, listName & "ListBox").SelectedIndex = row
        Press(list, listName & "NextBtn")
        Return Screen(briefingName)
    End Function

    Protected Shared Function Find(Of T As Control)(owner As Form, name As String) As T
        Return CType(owner.Controls.Find(name, True).Single(), T)
    End Function

    Protected Shared Sub Press(owner As Form, buttonName As String)
        Find(Of Button)(owner, buttonName).PerformClick()
    End Sub

    ''' <summary>Moves the mouse onto the button (True) or off it (False).</summary>
    Protected Shared Sub Hover(button As Button, onto As Boolean)
        GetType(Control).GetMethod(If(onto, "OnMouseEnter", "OnMouseLeave"),
                                   Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(button, New Object() {EventArgs.Empty})
    End Sub
End Class

''' <summary>
''' Hands out the launcher's resources with every image tagged by its resource name, so a test can
''' tell which image a button shows while every image is the same blank placeholder.
''' </summary>
Friend Class NamedImages
    Inherits Resources.ResourceManager

    Private Sub New()
        MyBase.New("OmegaSquadronLauncher.Resources", GetType(OmegaSquadronLauncher.MainForm).Assembly)
    End Sub

    Public Overrides Function GetObject(name As String) As Object
        Dim resource As Object = MyBase.GetObject(name)
        If TypeOf resource Is Drawing.Image Then CType(resource, Drawing.Image).Tag = name
        Return resource
    End Function

    Friend Shared Sub Install()
        GetType(OmegaSquadronLauncher.My.Resources.Resources) _
            .GetField("resourceMan", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static) _
            .SetValue(Nothing, New NamedImages())
    End Sub
End Class
