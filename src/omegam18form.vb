''' <summary>
''' A screen with Back and Next image buttons that swap from dark to light images and play a sound
''' while hovered. Back only closes the form. Next first starts bzone.exe from the program's startup
''' folder with omegam18.bzn and /asciisave, then closes. Every close, including the window's own
''' close box, runs the FormClosing handler, which shows omegaform again.
''' </summary>
Public Class omegam18form

    Private Sub omegam18form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub


    Private Sub OmegamBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so the form closes only after it has
        ' played.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        Me.Close()
        omegaform.Show()
    End Sub
    Private Sub OmegamBackBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseEnter

        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        ' Background play returns at once, so hovering never stalls the interface.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamBackBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseLeave

        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub


    Private Sub OmegamNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)


        Try
            ' Quoting the full path keeps a startup folder with spaces as one command. Shell does
            ' not wait for the game, so the form closes while the game starts.
            Shell("""" & Application.StartupPath & "\bzone.exe""" & " omegam18.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' If the launch throws, the message is shown and the form still closes below.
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


    Private Sub omegam18form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        omegaform.Show()
    End Sub

End Class
