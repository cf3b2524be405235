''' <summary>
''' A menu screen whose back and next image buttons switch between dark and light images on hover
''' and play sounds. Back returns to omegaform. Next launches bzone.exe from the application's
''' folder with omegam10.bzn and /asciisave, then returns to omegaform. FormClosing shows omegaform
''' on every close, so any route out of this form brings it back.
''' </summary>
Public Class omegam10form

    ''' <summary>
    ''' Both buttons start with their dark images, which is the same state MouseLeave restores.
    ''' </summary>
    Private Sub omegam10form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete holds the UI thread until the click sound finishes, so it is heard before
        ' the form closes.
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
            ' The executable path is quoted so that a startup folder containing spaces still
            ' parses. The final False means Shell does not wait, so this form closes while the
            ' game runs.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam10.bzn /asciisave", AppWinStyle.NormalFocus, False)
        Catch ex As Exception
            ' If the launch fails, for example because bzone.exe is absent, the error is shown and
            ' the form still closes.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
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

    Private Sub omegam10form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This also runs when the title-bar close button is used.
        omegaform.Show()
    End Sub
End Class
