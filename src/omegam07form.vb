''' <summary>
''' Shows a mission screen whose Back and Next buttons switch between dark and light images on hover
''' and play a sound when the pointer enters. Back returns to omegaform. Next starts bzone.exe from
''' the application folder with omegam07.bzn and /asciisave, then returns to omegaform. The
''' FormClosing handler shows omegaform again whenever this form closes.
''' </summary>
Public Class omegam07form

    ''' <summary>
    ''' Both buttons start with the dark images, the same look MouseLeave restores, so hovering
    ''' always toggles from the resting state.
    ''' </summary>
    Private Sub omegam07form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '// BG image of Back button display 1
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        '// BG image of Next button display 1
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete holds the UI thread until the click sound ends, so the sound is heard
        ' before the form closes.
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
            ' The executable path is quoted because the startup folder may contain spaces. With
            ' Wait set to False, the call returns at once instead of waiting for the game to exit.
            Shell("""" & Application.StartupPath &
                  "\bzone.exe""" & " " _
                 & "omegam07.bzn" & " " _
                 & "/asciisave",AppWinStyle.NormalFocus,False,-1)
        Catch ex As Exception
            ' A launch failure, such as a missing executable, is only reported here; the form
            ' still closes afterwards.
            MsgBox((ex.Message), MsgBoxStyle.Critical)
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

    ''' <summary>
    ''' This runs on every close, including the title-bar X, so the parent menu comes back however
    ''' the form is left.
    ''' </summary>
    Private Sub omegam07form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        omegaform.Show()
    End Sub
End Class
