''' <summary>
''' A menu screen with a back button and a next button. Hovering swaps each button to its light
''' image and plays a sound, and leaving restores the dark image. Back returns to omegaform. Next
''' starts bzone.exe on omegam14.bzn, then also returns to omegaform. Every close, from the buttons
''' or the window frame, passes through FormClosing, which shows omegaform again.
''' </summary>
Public Class omegam14form

    Private Sub omegam14form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts both buttons in the dark, not-hovered look that MouseLeave restores.
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    Private Sub OmegamBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.Click

        ' WaitToComplete blocks until the click sound ends, so the form closes only after it
        ' finishes.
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
            ' The exe path is quoted so a startup folder with spaces stays one argument. For
            ' example, C:\My Games gives "C:\My Games\bzone.exe" omegam14.bzn /asciisave. Passing
            ' False means Shell does not wait for the game to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam14.bzn /asciisave", AppWinStyle.NormalFocus, False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        ' Runs even when the launch failed and its error was shown.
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

    Private Sub omegam14form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on any close, including the Me.Close calls above, so omegaform reappears however
        ' this window is dismissed.
        omegaform.Show()
    End Sub

End Class
