Public Class BriefingTests
    Inherits Screens

    <Fact>
    Public Sub LaunchStartsTheGameWithTheMissionAndBringsTheListBack()
        ' The host's part: the game's stand-in goes where the launcher starts it. Mono turns the
        ' backslash of that path into a slash when it starts the program.
        Dim game As String = (Application.StartupPath & "\bzone.exe").Replace("\"c, IO.Path.DirectorySeparatorChar)
        Dim log As String = IO.Path.Combine(Environment.CurrentDirectory, "bzone.log")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bzone.exe"), game, True)
        IO.File.Delete(log)
        Try
            Press(OpenBriefing("Omega", 4, "omegam05form"), "OmegamNextBtn")
            Assert.Null(Screen("omegam05form"))
            Assert.True(Screen("omegaform").Visible)

            Dim waited As Stopwatch = Stopwatch.StartNew()
            Do Until IO.File.Exists(log) OrElse waited.Elapsed.TotalSeconds > 30
                Threading.Thread.Sleep(100)
            Loop
            Assert.Equal({"omegam05.bzn /asciisave"}, IO.File.ReadAllLines(log))
        Finally
            IO.File.Delete(game)
            IO.File.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub BackReturnsToTheMissionList()
        Press(OpenBriefing("Dragon", 2, "dragonm3form"), "DragonmBackBtn")
        Assert.Null(Screen("dragonm3form"))
        Assert.True(Screen("dragonform").Visible)
    End Sub
End Class
