''' <summary>
''' A menu screen with two image buttons that switch between dark and light artwork on hover and
''' play sounds. Back returns to dragonform. Next starts bzone.exe from the application folder with
''' the dragonm5.bzn argument and /asciisave, then returns to dragonform as well. The FormClosing
''' handler also shows dragonform, so any close of this form, including the title-bar close box,
''' leads back to it.
''' </summary>
Public Class dragonm5form

    Private Sub dragonm5form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonmBackBtn_Click(sender As Object, e As EventArgs) Handles DragonmBackBtn.Click
        ' WaitToComplete blocks the UI thread until the click sound ends, so the sound finishes
        ' before the form closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        ' Close raises FormClosing, which already shows dragonform before the next line runs.
        Me.Close()
        dragonform.Show()
    End Sub

    Private Sub DragonmBackBtn_MouseEnter(sender As Object, e As EventArgs) Handles DragonmBackBtn.MouseEnter
        DragonmBackBtn.BackgroundImage = My.Resources.backbtnlight
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background mode returns at once, so hovering does not freeze the form while the sound
        ' plays.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonmBackBtn_MouseLeave(sender As Object, e As EventArgs) Handles DragonmBackBtn.MouseLeave
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonmNextBtn_Click(sender As Object, e As EventArgs) Handles DragonmNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' The executable path is wrapped in quotes so a startup folder containing spaces stays
            ' one argument. Shell returns without waiting for the program to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" dragonm5.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' If the launch fails, for example because bzone.exe is missing, the message is shown
            ' and the form still closes below.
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

    Private Sub dragonm5form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        dragonform.Show()
    End Sub

End Class
