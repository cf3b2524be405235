''' <summary>
''' The main menu. Each button opens its screen and hides this form; every screen shows it again
''' when it closes. The program ends when this form closes.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each btn As Button In New Button() {OmegaBtn, DragonBtn, CreditsBtn}
            btn.BackgroundImage = My.Resources.nextbtndark
            btn.BackgroundImageLayout = ImageLayout.Stretch
        Next
    End Sub

    Private Sub MenuBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegaBtn.MouseEnter, DragonBtn.MouseEnter, CreditsBtn.MouseEnter
        CType(sender, Button).BackgroundImage = My.Resources.nextbtnlight
        CType(sender, Button).BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub MenuBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegaBtn.MouseLeave, DragonBtn.MouseLeave, CreditsBtn.MouseLeave
        CType(sender, Button).BackgroundImage = My.Resources.nextbtndark
        CType(sender, Button).BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegaBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegaBtn.Click
        ' The click is heard in full before the screen changes; the list is shown before this
        ' form hides, so some window is always on screen.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        omegaform.Show()
        Me.Hide()
    End Sub

    Private Sub DragonBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        dragonform.Show()
        Me.Hide()
    End Sub

    Private Sub CreditsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreditsBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        creditsform.Show()
        Me.Hide()
    End Sub
End Class
