''' <summary>
''' Shows a two-button screen whose Back and Next buttons swap between dark and light images on
''' hover, playing a sound on entry. Back returns to omegaform, while Next starts bzone.exe from the
''' application folder with omegam01.bzn and /asciisave before returning to omegaform.
''' </summary>
Public Class omegam01form
    Private Sub omegam01form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub
    Private Sub OmegamBackBtn_Click(sender As Object, e As EventArgs) Handles OmegamBackBtn.Click

        ' WaitToComplete blocks until the click sound ends, so the form closes only after it has
        ' played.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        Me.Close()
        omegaform.Show()
    End Sub
    Private Sub OmegamBackBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseEnter

        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background playback keeps the hover sound from freezing the form.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamBackBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseLeave

        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub OmegamNextBtn_Click(sender As Object, e As EventArgs) Handles OmegamNextBtn.Click

        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        Try
            ' The quotes keep a startup path with spaces intact, and Shell returns once the
            ' process starts, without waiting for it to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam01.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' A launch failure is reported, and the form still closes afterwards.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
        omegaform.Show()

    End Sub
    Private Sub OmegamNextBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamNextBtn.MouseEnter

        OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)

    End Sub

    Private Sub OmegamNextBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamNextBtn.MouseLeave

        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    Private Sub omegam01form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs on every close, including the title-bar button, so omegaform reappears however
        ' this form ends.
        omegaform.Show()
    End Sub


End Class
