''' <summary>
''' Briefing form for one mission; it closes itself and hands control back to dragonform.
''' </summary>
Public Class dragonm6form

    'when form is loaded, apply control images
    Private Sub dragonm6form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    'BACK button control
    Private Sub DragonmBackBtn_Click(sender As Object, e As EventArgs) Handles DragonmBackBtn.Click
        'play button sound
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        'close this form, go back to planet selection
        Me.Close()
        dragonform.Show()

    End Sub
    Private Sub DragonmBackBtn_MouseEnter(sender As Object, e As EventArgs) Handles DragonmBackBtn.MouseEnter
        DragonmBackBtn.BackgroundImage = My.Resources.backbtnlight
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        'play rollover sound
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub DragonmBackBtn_MouseLeave(sender As Object, e As EventArgs) Handles DragonmBackBtn.MouseLeave
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    'NEXT button control
    Private Sub DragonmNextBtn_Click(sender As Object, e As EventArgs) Handles DragonmNextBtn.Click
        'play button sound
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        'start the game with this mission
        Try
            ' Wait is left False, so Shell returns as soon as the game starts and the -1 timeout
            ' has no effect.
            Shell("""" & Application.StartupPath & "\bzone.exe"" dragonm6.bzn /asciisave", AppWinStyle.NormalFocus, , -1)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        End Try
        ' This runs even when Shell failed, so a missing game returns to the list after the error
        ' box.
        Me.Close()
        dragonform.Show()
    End Sub
    Private Sub DragonmNextBtn_MouseEnter(sender As Object, e As EventArgs) Handles DragonmNextBtn.MouseEnter
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtnlight
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch

        'play rollover sound
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub DragonmNextBtn_MouseLeave(sender As Object, e As EventArgs) Handles DragonmNextBtn.MouseLeave
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub


    ''' <summary>
    ''' This also runs for the title-bar close box, so the mission list always comes back however
    ''' this form is closed.
    ''' </summary>
    Private Sub dragonm6form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        dragonform.Show()
    End Sub
End Class
