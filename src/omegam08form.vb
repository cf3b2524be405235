''' <summary>
''' A mission screen with back and next buttons whose images switch between light and dark versions
''' on mouse enter and leave, with a sound on hover. Back plays a click and returns to omegaform.
''' Next plays the click and launches bzone.exe from the application folder with omegam08.bzn and
''' /asciisave, showing any error in a message box, then closes this form the same way. Because
''' FormClosing also shows omegaform, the previous form reappears on every way this form can close.
''' </summary>
Public Class omegam08form

    Private Sub omegam08form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set up the background images for the missions buttons 
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        ' Starting with the dark images matches the MouseLeave state, so the buttons look
        ' unhovered until the pointer enters.
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    'Back button settings
    Private Sub OmegamBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.Click

        ' WaitToComplete blocks until the click sound ends, so the form closes only after it has
        ' played.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        omegaform.Show()

    End Sub

    'Hightlight back button image
    Private Sub OmegamBackBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseEnter

        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background mode returns at once, so hovering never stalls the form while the sound
        ' plays.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)

    End Sub

    'Darken back button image
    Private Sub OmegamBackBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseLeave

        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    'Next button settings
    Private Sub OmegamNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.Click

        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' The quotes let the executable path contain spaces, and Shell returns without waiting
            ' for the game to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam08.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' After a failed launch, such as a missing executable, the code still goes on to close
            ' this form.
            MsgBox(ex.Message, vbCritical)
        End Try
        Me.Close()
        omegaform.Show()

    End Sub

    'Hightlight next button image
    Private Sub OmegamNextBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.MouseEnter

        OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)

    End Sub

    'Darken next button image
    Private Sub OmegamNextBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.MouseLeave

        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    Private Sub omegam08form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' This also runs when the window's own close box is used.
        omegaform.Show() 'Feed back to previous form

    End Sub

End Class
