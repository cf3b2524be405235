''' <summary>
''' Shows a page with Back and Next image buttons that swap between dark and light images on hover,
''' playing a sound on entry. Load sets the dark images, so both buttons start dark. Next starts
''' bzone.exe from the application's startup folder with omegam02.bzn and /asciisave, showing any
''' launch error in a message box, then closes. Back just closes. FormClosing shows omegaform on
''' every close, including the title-bar button, so Back and Next show it once directly and again
''' through that handler.
''' </summary>
Public Class omegam02form

    Private Sub omegam02form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so it is heard before the form closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        omegaform.Show()
    End Sub
    Private Sub OmegamBackBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseEnter
        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamBackBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseLeave
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub OmegamNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        Try
            ' The quotes keep a startup path with spaces as one argument. Shell returns without
            ' waiting for the game to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam02.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        ' Runs whether or not the launch succeeded.
        Me.Close()
        omegaform.Show()
    End Sub
    Private Sub OmegamNextBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.MouseEnter
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamNextBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.MouseLeave
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub omegam02form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        omegaform.Show()
    End Sub
End Class
