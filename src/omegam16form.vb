''' <summary>
''' A mission screen whose Back and Next image buttons switch between dark and light images on hover
''' and play click sounds. Back returns to omegaform. Next starts bzone.exe from the application
''' folder with omegam16.bzn and /asciisave, then closes. FormClosing shows omegaform on every
''' close, so the earlier screen reappears whichever way this form ends.
''' </summary>
Public Class omegam16form

    Private Sub omegam16form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dark images are the idle state: MouseEnter swaps in the light ones and MouseLeave
        ' restores these.
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so the form closes only afterwards.
        ' The hover sounds use Background so they never hold up the pointer.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        omegaform.Show()
    End Sub

    Private Sub OmegamBackBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseEnter
        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamBackBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseLeave
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        Try
            ' The quotes keep a startup path with spaces intact, e.g. "C:\My Games\bzone.exe"
            ' omegam16.bzn /asciisave. Shell returns without waiting for the game to exit.
            Shell("""" + Application.StartupPath + "\bzone.exe"" " + "omegam16.bzn" + " /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' A launch failure, such as a missing bzone.exe, is reported here, and the form still
            ' closes below.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
        omegaform.Show()
    End Sub

    Private Sub OmegamNextBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.MouseEnter
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub OmegamNextBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.MouseLeave
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub omegam16form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        omegaform.Show()
    End Sub
End Class
