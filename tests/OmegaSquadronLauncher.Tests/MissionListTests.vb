''' <summary>
''' Drives the two mission lists: picking a row shows only that row's caption, and briefing opens
''' that mission's own screen and hides the list. Briefing with nothing picked opens nothing. Each
''' list's back button returns to the main menu.
''' </summary>
Public Class MissionListTests
    Inherits Screens

    <Theory>
    <InlineData("Omega", 4, "omegam05form")>   ' Defectors
    <InlineData("Dragon", 6, "dragonm7form")>  ' Undercut
    Public Sub PickedMissionShowsItsCaptionAndBriefingOpensIt(listName As String, row As Integer, briefing As String)
        Dim list As Form = Open(listName)
        Find(Of ListBox)(list, listName & "ListBox").SelectedIndex = row
        ' Caption names count from one, so row 4 is mission5capt; the overview caption must be
        ' hidden once a row is picked.
        Assert.True(Find(Of Control)(list, "mission" & (row + 1) & "capt").Visible)
        Assert.False(Find(Of Control)(list, listName.ToLower() & "overviewcapt").Visible)

        Press(list, listName & "NextBtn")
        Assert.True(Screen(briefing).Visible)
        Assert.False(list.Visible)
        ' The briefing pictures one planet, with that planet's weather beside it and no other.
        Dim pictured As String() = Screen(briefing).Controls.Cast(Of Control)() _
            .Where(Function(c) c.Visible AndAlso (c.Name.EndsWith("planet") OrElse c.Name.EndsWith("weather"))) _
            .Select(Function(c) c.Name).OrderBy(Function(name) name).ToArray()
        ' Sorted by name, a planet comes before its weather (fooplanet, fooweather), so replacing
        ' planet in the first name must give the second.
        Assert.Equal(2, pictured.Length)
        Assert.Equal(pictured(0).Replace("planet", "weather"), pictured(1))

        Screen(briefing).Close()
        Press(list, listName & "BackBtn")
        Assert.True(Forms.MainForm.Visible)
        Assert.Null(Screen(list.Name))
    End Sub

    <Theory>
    <InlineData("Omega")>
    <InlineData("Dragon")>
    Public Sub PickedRowShowsItsOwnCaptionAlone(listName As String)
        Dim list As Form = Open(listName)
        Dim rows As ListBox = Find(Of ListBox)(list, listName & "ListBox")
        ' Last row, then the first, so both ends of the list are checked; each pick must leave
        ' exactly one caption visible.
        For Each row As Integer In {rows.Items.Count - 1, 0}
            rows.SelectedIndex = row
            Dim shown = list.Controls.OfType(Of OmegaSquadronLauncher.TransparentRichTextBox)().Where(Function(c) c.Visible)
            Assert.Equal({"mission" & (row + 1) & "capt"}, shown.Select(Function(c) c.Name))
        Next
    End Sub

    <Theory>
    <InlineData("Omega")>
    <InlineData("Dragon")>
    Public Sub BriefingWithNothingPickedOpensNothing(listName As String)
        Dim list As Form = Open(listName)
        ' Counting open forms catches any screen the button might open, whatever its name.
        Dim screensOpen As Integer = Application.OpenForms.Count

        Press(list, listName & "NextBtn")
        Assert.Equal(screensOpen, Application.OpenForms.Count)
        Assert.True(list.Visible)
    End Sub
End Class
