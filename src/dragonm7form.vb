Public Class dragonm7form
    Private Sub dragonm7form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both buttons start with their dark image; the MouseEnter handlers swap in the light one
        ' and the MouseLeave handlers restore the dark one.
        DragonmBackBtn.BackgroundImage = My.Resources.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        DragonmNextBtn.BackgroundImage = My.Resources.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonmBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.Click
        ' WaitToComplete blocks the UI thread until the click sound ends, so the sound finishes
        ' before the form closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        ' Closing raises FormClosing, which also shows dragonform, so the next line repeats that
        ' step.
        Me.Close()
        dragonform.Show()
    End Sub
    Private Sub DragonmBackBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseEnter
        DragonmBackBtn.BackgroundImage = My.Resources.Resources.backbtnlight
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background mode returns at once, and a later Play call replaces this sound, so a quick
        ' click cuts the hover sound off.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub DragonmBackBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseLeave
        DragonmBackBtn.BackgroundImage = My.Resources.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub DragonmNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' Shell does not wait for the game to exit, so the menu returns at once. A missing
            ' executable throws and is reported below.
            Shell("""" & Application.StartupPath & "\bzone.exe"" dragonm7.bzn /asciisave", AppWinStyle.NormalFocus) 'Execute main game launcher.
        Catch ex As Exception
            ' Execution continues after the message, so the form closes and dragonform returns
            ' whether or not the launch succeeded.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' This runs after the Try block in every case, so both a successful launch and a failed
        ' one leave this screen.
        Me.Close()
        dragonform.Show()
    End Sub
    Private Sub DragonmNextBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.MouseEnter
        DragonmNextBtn.BackgroundImage = My.Resources.Resources.nextbtnlight
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub DragonmNextBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.MouseLeave
        DragonmNextBtn.BackgroundImage = My.Resources.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' FormClosing fires for every close, including the window's own close box, so dragonform
    ''' reappears whichever way this form ends.
    ''' </summary>
    Private Sub dragonm7form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        dragonform.Show()
    End Sub
End Class
