''' <summary>
''' Offers a Back button that returns to omegaform and a Next button that runs bzone.exe from the
''' application folder with omegam09.bzn and /asciisave, then returns to omegaform. Each button
''' shows a light image and plays a sound on hover, reverts to dark on leave, and plays a click
''' sound before acting. Closing the form shows omegaform again.
''' </summary>
Public Class omegam09form
    Private Sub omegam09form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Dark images are the resting state that each MouseLeave handler restores.
        Me.OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        Me.OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        Me.OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub OmegamBackBtn_Click(sender As Object, e As EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete blocks until the click sound finishes, so it plays out before the form
        ' closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Me.Close()
        omegaform.Show()
    End Sub
    Private Sub OmegamBackBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseEnter
        Me.OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        Me.OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamBackBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamBackBtn.MouseLeave
        Me.OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        Me.OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub OmegamNextBtn_Click(sender As Object, e As EventArgs) Handles OmegamNextBtn.Click
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try
            ' Only the executable path is quoted, so a StartupPath with spaces stays one argument;
            ' Wait is False, so closing proceeds while the game runs.
            Shell("""" & Application.StartupPath & "\bzone.exe""" & " " & "omegam09.bzn" & " " & "/asciisave", AppWinStyle.NormalFocus, False)
        Catch ex As Exception
            ' After a failed launch the form still closes and returns to omegaform.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Me.Close()
        omegaform.Show()
    End Sub
    Private Sub OmegamNextBtn_MouseEnter(sender As Object, e As EventArgs) Handles OmegamNextBtn.MouseEnter
        Me.OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
        Me.OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamNextBtn_MouseLeave(sender As Object, e As EventArgs) Handles OmegamNextBtn.MouseLeave
        Me.OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        Me.OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub
    Private Sub omegam09form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Close() in both click handlers also raises this event, so omegaform.Show runs twice on
        ' those paths.
        omegaform.Show()
    End Sub
End Class
