' Shows a screen with a back button and a next button whose images switch between dark and light
' versions as the pointer enters and leaves, with a sound on hover and on click. Back closes the
' form. Next first launches bzone.exe from the application's startup folder with omegam04.bzn and
' /asciisave as arguments, then closes the form. The FormClosing handler shows omegaform whenever
' the form closes.
Option Strict Off
Option Explicit On
Partial Public Class omegam04form
	Inherits System.Windows.Forms.Form
	
	
	Private Sub omegam04form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Both buttons start with their dark images, the same resting look that the MouseLeave
		' handlers restore.
		OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
		OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
		OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
		OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
	End Sub
	
	Private Sub OmegamBackBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmegamBackBtn.Click
		' WaitToComplete blocks until the click sound ends, so the form closes only after it has
		' played.
		My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
		Me.Close()
        omegaform.Show()
	End Sub
	
	Private Sub OmegamBackBtn_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmegamBackBtn.MouseEnter
        OmegamBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background playback starts the hover sound without holding up the UI thread.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
	End Sub
	
	Private Sub OmegamBackBtn_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmegamBackBtn.MouseLeave
        OmegamBackBtn.BackgroundImage = My.Resources.backbtndark
		OmegamBackBtn.BackgroundImageLayout = ImageLayout.Stretch
	End Sub
	
	Private Sub OmegamNextBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmegamNextBtn.Click
		My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
		Try
			' The quotes around the path keep the executable path as one argument when the startup
			' folder contains spaces; Shell returns without waiting for the launched program to
			' exit.
			Shell("""" & Application.StartupPath & "\bzone.exe"" omegam04.bzn /asciisave", AppWinStyle.NormalFocus)
		Catch ex As Exception
			' A launch failure is reported, but execution continues and the form still closes
			' below.
			MsgBox(ex.Message, MsgBoxStyle.Critical)
		End Try
		Me.Close()
        omegaform.Show()
	End Sub
	
	Private Sub OmegamNextBtn_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmegamNextBtn.MouseEnter
		OmegamNextBtn.BackgroundImage = My.Resources.nextbtnlight
		OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
		My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
	End Sub
	
	Private Sub OmegamNextBtn_MouseLeave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OmegamNextBtn.MouseLeave
		OmegamNextBtn.BackgroundImage = My.Resources.nextbtndark
		OmegamNextBtn.BackgroundImageLayout = ImageLayout.Stretch
	End Sub
	
	Private Sub omegam04form_FormClosing(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This also runs for the Me.Close calls above, so omegaform is shown again however this
        ' form is dismissed.
        omegaform.Show()
	End Sub
	
End Class
