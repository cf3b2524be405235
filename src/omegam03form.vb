''' <summary>
''' Shows a screen with Back and Next image buttons that either returns to omegaform or starts
''' bzone.exe with omegam03.bzn and /asciisave and then returns. Each button swaps from a dark to a
''' light background image while hovered and plays a hover sound. A click plays a click sound to
''' completion before acting. Closing the form by any route shows omegaform through the FormClosing
''' handler.
''' </summary>
Public Class omegam03form

    Private Sub omegam03form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        Me.OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        Me.OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamBackBtn_Click(sender As Object, e As System.EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so it is heard in full before the form
        ' closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        omegaform.Show()
    End Sub
    Private Sub OmegamBackBtn_MouseEnter(sender As Object, e As System.EventArgs) Handles OmegamBackBtn.MouseEnter
        Me.OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        Me.OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background mode plays the hover sound without blocking the UI thread.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub OmegamBackBtn_MouseLeave(sender As Object, e As System.EventArgs) Handles OmegamBackBtn.MouseLeave
        Me.OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        Me.OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamNextBtn_Click(sender As Object, e As System.EventArgs) Handles OmegamNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' The path is wrapped in doubled quotes so a startup folder containing spaces stays
            ' one argument; Wait is False, so the form closes without waiting for the game to
            ' exit.
            Shell("""" + Application.StartupPath + "\bzone.exe"" omegam03.bzn /asciisave", AppWinStyle.NormalFocus, False)
        Catch ex As Exception
            ' A launch failure is reported here, and the form still closes below.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
        omegaform.Show()
    End Sub
    Private Sub OmegamNextBtn_MouseEnter(sender As Object, e As System.EventArgs) Handles OmegamNextBtn.MouseEnter
        Me.OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
        Me.OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamNextBtn_MouseLeave(sender As Object, e As System.EventArgs) Handles OmegamNextBtn.MouseLeave
        Me.OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        Me.OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' Runs on every close, including the window's close box, so omegaform reappears however this
    ''' form is dismissed.
    ''' </summary>
    Private Sub omegam03form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        omegaform.Show()
    End Sub

End Class
