''' <summary>
''' A Windows Forms screen with Back and Next image buttons that switch between dark and light
''' artwork on hover and play a hover sound. Each click plays a sound, then closes this form and
''' returns to omegaform. Next first launches bzone.exe from the application folder with
''' omegam05.bzn and /asciisave. FormClosing shows omegaform whenever this form closes.
''' </summary>
Public Class omegam05form


    Private Sub omegam05form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    Private Sub OmegamBackBtn_Click(sender As Object, e As EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete blocks the UI thread until the click sound finishes, so the form closes
        ' only after the sound has played.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        omegaform.Show()
    End Sub

    Private Sub OmegamBackBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseEnter
        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub OmegamBackBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseLeave
        ' Restores the dark image set at load, undoing the hover swap.
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamNextBtn_Click(sender As Object, e As EventArgs) Handles OmegamNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' The quotes keep an install path with spaces as one argument. Shell starts the game
            ' without waiting for it to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe""" & " omegam05.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch err As Exception
            ' Launch failures, such as a missing executable, are shown here, and the form still
            ' closes afterwards.
            MsgBox(err.Message, MsgBoxStyle.Critical)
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

    Private Sub omegam05form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including the buttons and the window's close box, so omegaform
        ' reappears however this form is dismissed.
        omegaform.Show()
    End Sub
End Class
