''' <summary>
''' A screen with two image buttons that lead back to dragonform: Back returns directly, while Next
''' first launches bzone.exe from the application's startup folder with dragonm8.bzn and /asciisave.
''' Hovering swaps each button between its dark and light image and plays a sound, and clicking
''' plays a sound to completion before acting. Any close of the form, whether from a button or the
''' window itself, shows dragonform again through FormClosing.
''' </summary>
Public Class dragonm8form
    Private Sub dragonm8form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        DragonmNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonmNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub DragonmBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so it is heard before the form closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        dragonform.Show()
    End Sub

    Private Sub DragonmBackBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseEnter
        DragonmBackBtn.BackgroundImage = My.Resources.backbtnlight
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background mode returns at once; a new Play call replaces any sound still playing.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonmBackBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonmBackBtn.MouseLeave
        DragonmBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonmBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonmNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonmNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' The executable path is wrapped in quotes so spaces in the startup folder don't split
            ' the command; Wait is False, so this returns without waiting for the program to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" " & "dragonm8.bzn" & " /asciisave", AppWinStyle.NormalFocus, False, -1)
        Catch ex As System.Exception
            ' If launching fails, the error is shown and the form still closes below.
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

    Private Sub dragonm8form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs for every close, including the Close calls in both click handlers.
        dragonform.Show()
    End Sub
End Class
