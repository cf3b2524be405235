Public Class dragonm4form

    'First, let's put in some aesthetic stuff. 

    Private Sub dragonm4form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Give buttons some background images
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    'Now, on with the functionality. 

    'All Button clicks will play a click and the onhover state will play the highlight sound. 

    Private Sub DragonmBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.Click
        'play click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        'close form, go back to Dragonform.
        Close()
        ' FormClosing has already shown dragonform, so this call finds it visible.
        dragonform.Show()

    End Sub
    Private Sub DragonmBackBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseEnter
        'make button lighter - implies highlight
        DragonmBackBtn.BackgroundImage = My.Resources.backbtnlight
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        'highlight
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonmBackBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseLeave
        'returns button to its original, dark state. 
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' WaitToComplete blocks until the click sound ends, so the sound finishes before the game
    ''' starts.
    ''' </summary>
    Private Sub DragonmNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.Click
        'play click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        'open bzone.exe with dragonm4.bzn and /asciisave as the cmd line args.
        Try
            ' Shell starts the game without waiting for it to exit, so this form closes and the
            ' menu returns right away. The path is quoted so a startup folder with spaces still
            ' works. If the executable is missing, Shell throws; the message is shown and the menu
            ' still comes back.
            Shell("""" & Application.StartupPath & "\bzone.exe""" & " " & "dragonm4.bzn" & " " & "/asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try

        'close form, open dragonform. 
        Close()
        dragonform.Show()
    End Sub
    Private Sub DragonmNextBtn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.MouseEnter
        'make button lighter - implies highlight
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtnlight
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        'play highlight
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub DragonmNextBtn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.MouseLeave
        'returns button to its original, dark state. 
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' This runs on every close, including the title-bar button, so each way out returns to
    ''' dragonform.
    ''' </summary>
    Private Sub dragonm4form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'show dragonform
        dragonform.Show()
    End Sub

End Class
