''' <summary>
''' Form with back and next buttons that swap between dark and light images on hover and play a
''' sound on hover and click. Next starts bzone.exe from the application's folder with omegam15.bzn
''' and /asciisave. Both buttons then close the form and show omegaform. FormClosing also shows
''' omegaform, so every way of closing returns there.
''' </summary>
Public Class omegam15form
    Private Sub omegam15form_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The dark images are the idle look; the MouseLeave handlers restore them.
        OmegamBackBtn.BackgroundImage = My.Resources.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        OmegamNextBtn.BackgroundImage = My.Resources.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamBackBtn_Click(sender As Object, e As System.EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so the form closes only after it has
        ' played.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        omegaform.Show()
    End Sub

    Private Sub OmegamBackBtn_MouseEnter(sender As Object, e As System.EventArgs) Handles OmegamBackBtn.MouseEnter
        OmegamBackBtn.BackgroundImage = My.Resources.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub OmegamBackBtn_MouseLeave(sender As Object, e As System.EventArgs) Handles OmegamBackBtn.MouseLeave
        OmegamBackBtn.BackgroundImage = My.Resources.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamNextBtn_Click(sender As Object, e As System.EventArgs) Handles OmegamNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' Quotes around the path keep a startup folder containing spaces intact. Wait is
            ' False, so Shell returns once the game starts rather than when it exits.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam15.bzn /asciisave", AppWinStyle.NormalFocus, False)
        Catch ex As Exception
            ' After a failed launch the message shows, and the form still closes and returns to
            ' omegaform.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
        omegaform.Show()
    End Sub

    Private Sub OmegamNextBtn_MouseEnter(sender As Object, e As System.EventArgs) Handles OmegamNextBtn.MouseEnter
        OmegamNextBtn.BackgroundImage = My.Resources.Resources.nextbtnlight
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub OmegamNextBtn_MouseLeave(sender As Object, e As System.EventArgs) Handles OmegamNextBtn.MouseLeave
        OmegamNextBtn.BackgroundImage = My.Resources.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub omegam15form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on any close, including the title-bar button.
        omegaform.Show()
    End Sub
End Class
