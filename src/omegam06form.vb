''' <summary>
''' A Windows Forms screen whose back and next buttons swap between dark and light images on hover
''' and play click and hover sounds. The next button starts bzone.exe from the application folder
''' with omegam06.bzn and /asciisave, then returns to omegaform. Every way of closing this form,
''' whether by either button or otherwise, shows omegaform again through FormClosing.
''' </summary>
Public Class omegam06form

    'button components

    Private Sub omegam06form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' initialize back/next button's background graphic
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub


    ''' <summary>
    ''' WaitToComplete blocks until the click sound ends, so the form closes only after it has
    ''' finished.
    ''' </summary>
    Private Sub OmegamBackBtn_Click(sender As Object, e As EventArgs) Handles OmegamBackBtn.Click
        'play sound effect for click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        'switch to new form
        Me.Close()
        ' Close already raised FormClosing, which shows omegaform, so this call repeats that step.
        omegaform.Show()
    End Sub

    'omegamback button onMouseEnter
    Private Sub OmegamBackBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseEnter

        'update button graphic
        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        ' Background playback returns at once, so hovering does not stall the form.
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        'play sound effect for hover
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)

    End Sub
    Private Sub OmegamBackBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseLeave

        'update button graphic
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    'omegamnext launcher
    Private Sub OmegamNextBtn_Click(sender As Object, e As EventArgs) Handles OmegamNextBtn.Click

        'play sound effect for click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' The path is wrapped in literal quotes so that a startup folder containing spaces
            ' still forms one program name. Passing Wait as False makes Shell return without
            ' waiting for the game to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam06.bzn /asciisave", AppWinStyle.NormalFocus, False, -1)
        Catch ex As Exception
            ' If the launch fails, the error is shown and the code then falls through to close the
            ' form as usual.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
        omegaform.Show()

    End Sub
    Private Sub OmegamNextBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamNextBtn.MouseEnter

        'update button graphic
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

        'play sound effect for hover
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)

    End Sub
    Private Sub OmegamNextBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamNextBtn.MouseLeave

        'update button graphic
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    ''' <summary>
    ''' This runs for every close, including the title-bar close box, so omegaform always reappears.
    ''' </summary>
    Private Sub omegam06form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        omegaform.Show()
    End Sub
End Class
