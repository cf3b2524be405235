''' <summary>
''' Runs the credits screen: the back button switches between a dark and a light stretched image as
''' the mouse enters and leaves, plays a sound on hover and on click, and then returns to MainForm.
''' Another button reveals the hidden credits. MainForm is shown from FormClosing, so it comes back
''' however this form is closed.
''' </summary>
Public Class creditsform

    Private Sub creditsform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreditsBackBtn.BackgroundImage = My.Resources.backbtndark
        CreditsBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub CreditsBackBtn_Click(sender As System.Object, e As System.EventArgs) Handles CreditsBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so the form closes only after it has
        ' finished playing.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        ' Close has already raised FormClosing, which shows MainForm as well.
        MainForm.Show()
    End Sub

    Private Sub CreditsBackBtn_MouseEnter(sender As Object, e As System.EventArgs) Handles CreditsBackBtn.MouseEnter
        CreditsBackBtn.BackgroundImage = My.Resources.backbtnlight
        CreditsBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background play returns at once, so hovering does not stall the form.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub CreditsBackBtn_MouseLeave(sender As Object, e As System.EventArgs) Handles CreditsBackBtn.MouseLeave
        ' Restores the same dark image that Load sets.
        CreditsBackBtn.BackgroundImage = My.Resources.backbtndark
        CreditsBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub aliasbutton_Click(sender As Object, e As EventArgs) Handles aliasbutton.Click
        ' Nothing on this form hides the secret credits again after this.
        secretCredits.Visible = True
    End Sub

    Private Sub creditsform_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MainForm.Show()
    End Sub

    Private Sub creditstext4_Click(sender As System.Object, e As System.EventArgs) Handles creditstext4.Click

    End Sub
End Class
