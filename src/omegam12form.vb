''' <summary>
''' A menu screen with a back button and a next button. Each button shows a dark image at rest, a
''' light image while hovered, and plays a sound on hover and on click. Back just returns to
''' omegaform. Next first launches bzone.exe from the application folder with omegam12.bzn and the
''' /asciisave switch, then returns to omegaform.
''' </summary>
Public Class omegam12form


    Private Sub omegam12form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The dark images are the resting state, and the MouseLeave handlers restore them.
        Me.OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        Me.OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        Me.OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        Me.OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

    End Sub

    Private Sub OmegamBackBtn_Click(sender As Object, e As EventArgs) Handles OmegamBackBtn.Click
        ' WaitToComplete blocks until the click sound ends, so the form closes only after it has
        ' played.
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
            ' The exe path is quoted so a startup folder containing spaces still parses. Shell
            ' returns without waiting for the game to exit.
            Shell("""" & Application.StartupPath & "\bzone.exe"" omegam12.bzn /asciisave", AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' A launch failure, such as a missing exe, is only reported. The form still closes
            ' below.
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
    Private Sub omegam12form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, both Me.Close from the buttons and the title-bar close, so
        ' omegaform reappears either way.
        omegaform.Show()

    End Sub
End Class
