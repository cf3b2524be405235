''' <summary>
''' A Windows Forms screen whose back and next buttons switch between dark and light images on hover
''' and play sounds. Back returns to dragonform, while next launches bzone.exe with dragonm2.bzn
''' before returning. Both buttons close this form, and the closing handler also shows dragonform.
''' </summary>
Public Class dragonm2form
    Private Sub dragonm2form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Set the button background images.
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub DragonmBackBtn_Click(sender As Object, e As EventArgs) Handles DragonmBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so it is heard before the form closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        dragonform.Show()
    End Sub
    Private Sub DragonmBackBtn_MouseEnter(sender As Object, e As EventArgs) Handles DragonmBackBtn.MouseEnter
        DragonmBackBtn.BackgroundImage = My.Resources.backbtnlight
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background play keeps hovering responsive, and a new hover sound replaces any sound
        ' still playing.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub DragonmBackBtn_MouseLeave(sender As Object, e As EventArgs) Handles DragonmBackBtn.MouseLeave
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub DragonmNextBtn_Click(sender As Object, e As EventArgs) Handles DragonmNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        Try
            ' The quotes keep paths with spaces intact, so a StartupPath of C:\My Games gives
            ' "C:\My Games\bzone.exe" dragonm2.bzn /asciisave. Shell returns without waiting for
            ' the game to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" " & "dragonm2.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' A launch failure, such as a missing exe, is reported here, and the form still closes
            ' afterwards.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
        dragonform.Show()
    End Sub
    Private Sub DragonmNextBtn_MouseEnter(sender As Object, e As EventArgs) Handles DragonmNextBtn.MouseEnter
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtnlight
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub DragonmNextBtn_MouseLeave(sender As Object, e As EventArgs) Handles DragonmNextBtn.MouseLeave
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    ''' <summary>
    ''' This runs on every close, including the window's own close box, so dragonform is shown
    ''' again.
    ''' </summary>
    Private Sub dragonm2form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        dragonform.Show()
    End Sub
End Class
