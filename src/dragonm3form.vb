''' <summary>
''' A small launcher page with Back and Next buttons, each skinned with dark images on load, a light
''' image and a background sound while the mouse is over it, and the dark image again when it
''' leaves. Back returns to dragonform. Next starts bzone.exe on dragonm3.bzn and then returns to
''' dragonform. Closing the window by any route shows dragonform again.
''' </summary>
Public Class dragonm3form
    Private Sub dragonm3form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonmBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so it is heard in full before the form
        ' closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        dragonform.Show()
    End Sub

    Private Sub DragonmBackBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseEnter
        DragonmBackBtn.BackgroundImage = My.Resources.backbtnlight
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonmBackBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseLeave
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonmNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' The quotes around the exe path keep a startup folder with spaces as one argument.
            ' Shell returns without waiting for the game, so the form closes while it runs.
            Shell("""" & Application.StartupPath & "\bzone.exe"" dragonm3.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' A failed launch is reported, but the form still closes and returns to dragonform.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
        dragonform.Show()
    End Sub

    Private Sub DragonmNextBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.MouseEnter
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtnlight
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonmNextBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.MouseLeave
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub dragonm3form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Me.Close in both click handlers also raises this event, so dragonform.Show runs twice on
        ' those paths.
        dragonform.Show()
    End Sub
End Class
