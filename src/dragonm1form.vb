''' <summary>
''' A two-button screen where hovering swaps each button between dark and light images and plays a
''' sound. Back returns to dragonform. Next launches bzone.exe from the application folder with
''' dragonm1.bzn and /asciisave, then also returns to dragonform. Each click plays its sound to the
''' end before acting, and any close of this form shows dragonform again through FormClosing.
''' </summary>
Public Class dragonm1form

    ''' <summary>
    ''' The dark images set here match what MouseLeave restores, so each button starts in its
    ''' unhovered look.
    ''' </summary>
    Private Sub dragonm1form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonmBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.Click
        ' WaitToComplete holds the handler until the click sound finishes, so the sound plays
        ' fully before the form closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        ' Me.Close already raises FormClosing, which also calls dragonform.Show.
        dragonform.Show()
    End Sub

    Private Sub DragonmBackBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseEnter
        DragonmBackBtn.BackgroundImage = My.Resources.backbtnlight
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background mode returns at once, so the image swap is not delayed; a new Play replaces
        ' any sound still playing.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonmBackBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseLeave
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonmNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' The doubled quotes wrap the executable path in quotes, so a startup path containing
            ' spaces stays one argument. Shell returns without waiting for the game to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" dragonm1.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' A failed launch shows the message, then the form still closes below.
            MsgBox(ex.Message, vbCritical)
        End Try
        Me.Close()
        dragonform.Show()
    End Sub

    Private Sub DragonmNextBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.MouseEnter
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtnlight
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonmNextBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.MouseLeave
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub dragonm1form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the window's own close box, so dragonform is always shown
        ' again.
        dragonform.Show()
    End Sub
End Class
