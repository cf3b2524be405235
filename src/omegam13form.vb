Public Class omegam13form
    ''' <summary>
    ''' Buttons start with the same dark images that MouseLeave restores.
    ''' </summary>
    Private Sub omegam13form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'setting the background image for the buttons
        OmegamBackBtn.BackgroundImage = My.Resources.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        OmegamNextBtn.BackgroundImage = My.Resources.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamBackBtn_Click(sender As Object, e As EventArgs) Handles OmegamBackBtn.Click
        'play the corneria click sound
        My.Computer.Audio.Play(My.Resources.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        ' This is reached only after the click sound ends, because it plays with WaitToComplete.
        Me.Close()
        omegaform.Show()
    End Sub

    ''' <summary>
    ''' The hover sound plays in the background so the form stays responsive. A new hover cuts off
    ''' any sound still playing.
    ''' </summary>
    Private Sub OmegamBackBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseEnter
        'changing the button background image to light
        OmegamBackBtn.BackgroundImage = My.Resources.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        'playing the corneria sound
        My.Computer.Audio.Play(My.Resources.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub OmegamBackBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseLeave
        'changing the button background image to dark
        OmegamBackBtn.BackgroundImage = My.Resources.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamNextBtn_Click(sender As Object, e As EventArgs) Handles OmegamNextBtn.Click
        'play the corneria click sound
        My.Computer.Audio.Play(My.Resources.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        Try
            ' The exe path is quoted so a startup folder containing spaces stays one program path.
            ' bzone.exe must sit beside the launcher. Shell returns without waiting, so this form
            ' closes while the game runs.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam13.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' A launch failure is only reported. The form still closes below and the mission list
            ' returns.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Me.Close()
        omegaform.Show()
    End Sub

    Private Sub OmegamNextBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamNextBtn.MouseEnter
        'changing the button background image to light
        OmegamNextBtn.BackgroundImage = My.Resources.Resources.nextbtnlight
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        'playing the corneria sound
        My.Computer.Audio.Play(My.Resources.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub OmegamNextBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamNextBtn.MouseLeave
        'changing the button background image to dark
        OmegamNextBtn.BackgroundImage = My.Resources.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub omegam13form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, including the title-bar close box, so the mission list always
        ' comes back.
        omegaform.Show()
    End Sub
End Class
