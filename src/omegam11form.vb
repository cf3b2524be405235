''' <summary>
''' A mission briefing screen with back and next buttons. Hovering a button swaps in its light image
''' and plays a sound, and leaving restores the dark image. Back returns to omegaform. Next launches
''' bzone.exe from the startup folder with the omegam11.bzn file and /asciisave, then closes. Every
''' way of closing the form shows omegaform again through FormClosing.
''' </summary>
Public Class omegam11form

    ''' <summary>
    ''' Start both buttons with the dark images that MouseLeave restores, so they match the
    ''' unhovered state.
    ''' </summary>
    Private Sub omegam11form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load 'form load init
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    '***************************************************************************************************
    'UI Forwarders
    '***************************************************************************************************
    Private Sub OmegamBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.Click 'back button
        ' WaitToComplete blocks until the click sound ends, so it is heard before the form closes.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Close()
        omegaform.Show()
    End Sub

    Private Sub OmegamBackBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseEnter 'back button highlight
        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch

        ' Background mode returns at once, so hovering never stalls the UI.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub OmegamBackBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegamBackBtn.MouseLeave 'back button unhighlight
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub OmegamNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.Click 'go to mission

        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        Try

            ' The exe path is quoted so that spaces in the startup folder don't split it. Shell
            ' does not wait for the game, so the form closes right after the launch.
            Shell("""" & Application.StartupPath & "\bzone.exe"" " & "omegam11.bzn /asciisave", AppWinStyle.NormalFocus)

        Catch ex As Exception
            ' A launch failure, such as a missing exe, only shows the message, and the form still
            ' closes below.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        Close()
        omegaform.Show()
    End Sub

    Private Sub OmegamNextBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.MouseEnter 'next highlight
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch

        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub
    Private Sub OmegamNextBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OmegamNextBtn.MouseLeave 'next unhighlight
        OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' This runs for the buttons' Close calls and for the title bar close box, so omegaform always
    ''' reappears.
    ''' </summary>
    Private Sub omegam11form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        omegaform.Show()
    End Sub
End Class
