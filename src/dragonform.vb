''' <summary>
''' Mission-select screen with a list of eight missions, a Back button and a Next button. Choosing a
''' list entry shows that mission's caption and hides the overview caption and the other mission
''' captions. Next then plays a click sound, shows the form for that entry and hides this one. Back,
''' or any other close, returns to MainForm through FormClosing. Both buttons share a hover pattern:
''' a light image and a sound on enter, a dark image on leave, with Load setting the dark image as
''' the resting state.
''' </summary>
Public Class dragonform

    Private Sub dragonform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The dark images are the resting look; MouseEnter switches to the light ones and
        ' MouseLeave puts these same images back.
        DragonBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        DragonNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonBackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonBackBtn.Click
        ' WaitToComplete blocks the UI thread until the click sound ends, so the form closes only
        ' after the sound has played.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
        ' Close raises FormClosing, which already shows MainForm, so the Show call below finds it
        ' visible and leaves it shown.
        Me.Close()
        MainForm.Show()
    End Sub

    Private Sub DragonBackBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonBackBtn.MouseEnter
        DragonBackBtn.BackgroundImage = My.Resources.backbtnlight
        DragonBackBtn.BackgroundImageLayout = ImageLayout.Stretch
        ' Background mode returns at once, so hovering does not stall the form while the sound
        ' plays.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonBackBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonBackBtn.MouseLeave
        DragonBackBtn.BackgroundImage = My.Resources.backbtndark
        DragonBackBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' Opens the screen for the selected mission, checked in list order, so list index 0 is mission
    ''' 1.
    ''' </summary>
    Private Sub DragonNextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonNextBtn.Click
        ' Each ElseIf asks GetSelected about one fixed index, so with nothing selected all indices
        ' 0 to 7 are queried. The list must hold at least eight items, or GetSelected throws
        ' ArgumentOutOfRangeException. For example, selecting the third entry makes GetSelected(2)
        ' the first true test, which opens dragonm3form.
        If DragonListBox.GetSelected(0) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            dragonm1form.Show()
            ' Hide, unlike Close, does not raise FormClosing, so MainForm stays hidden while the
            ' mission form is open.
            Me.Hide()
        ElseIf DragonListBox.GetSelected(1) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            dragonm2form.Show()
            Me.Hide()
        ElseIf DragonListBox.GetSelected(2) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            dragonm3form.Show()
            Me.Hide()
        ElseIf DragonListBox.GetSelected(3) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            dragonm4form.Show()
            Me.Hide()
        ElseIf DragonListBox.GetSelected(4) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            dragonm5form.Show()
            Me.Hide()
        ElseIf DragonListBox.GetSelected(5) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            dragonm6form.Show()
            Me.Hide()
        ElseIf DragonListBox.GetSelected(6) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            dragonm7form.Show()
            Me.Hide()
        ElseIf DragonListBox.GetSelected(7) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            dragonm8form.Show()
            Me.Hide()
        Else
            ' With no entry selected, no mission form opens; a different sound plays and this form
            ' stays visible.
            My.Computer.Audio.Play(My.Resources.shmroll, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    Private Sub DragonNextBtn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonNextBtn.MouseEnter
        DragonNextBtn.BackgroundImage = My.Resources.nextbtnlight
        DragonNextBtn.BackgroundImageLayout = ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)
    End Sub

    Private Sub DragonNextBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DragonNextBtn.MouseLeave
        DragonNextBtn.BackgroundImage = My.Resources.nextbtndark
        DragonNextBtn.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub DragonListBox_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles DragonListBox.DrawItem
        ' This handler runs only when the list box is owner-drawn. Painting goes in layers:
        ' background first, then the green fill for a selected item, then the text, then the focus
        ' rectangle. In that order the text and focus rectangle are not covered by the fills.
        e.DrawBackground()
        ' State is a set of bit flags that can also include Focus and others, so the Selected bit
        ' is masked out before the comparison.
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(Brushes.DarkGreen, e.Bounds)
        End If
        ' Using disposes the brush after each item, so repeated repaints do not pile up undisposed
        ' brushes.
        Using br As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(DragonListBox.GetItemText(DragonListBox.Items(e.Index)), e.Font, br, e.Bounds)
        End Using
        e.DrawFocusRectangle()
    End Sub

    Private Sub DragonListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DragonListBox.SelectedIndexChanged
        ' Each branch leaves exactly one caption visible: the chosen mission's caption, with
        ' dragonoverviewcapt and the other seven hidden. For example, picking index 4 shows
        ' mission5capt. With nothing selected, no branch runs and the labels keep their last
        ' visibility; dragonoverviewcapt is never made visible again here.
        If DragonListBox.GetSelected(0) = True Then
            mission1capt.Visible = True
            dragonoverviewcapt.Visible = False
            mission2capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
        ElseIf DragonListBox.GetSelected(1) = True Then
            mission2capt.Visible = True
            dragonoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
        ElseIf DragonListBox.GetSelected(2) = True Then
            mission3capt.Visible = True
            dragonoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission2capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
        ElseIf DragonListBox.GetSelected(3) = True Then
            mission4capt.Visible = True
            dragonoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission2capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
        ElseIf DragonListBox.GetSelected(4) = True Then
            mission5capt.Visible = True
            dragonoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission2capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
        ElseIf DragonListBox.GetSelected(5) = True Then
            mission6capt.Visible = True
            dragonoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission2capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
        ElseIf DragonListBox.GetSelected(6) = True Then
            mission7capt.Visible = True
            dragonoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission2capt.Visible = False
            mission8capt.Visible = False
        ElseIf DragonListBox.GetSelected(7) = True Then
            mission8capt.Visible = True
            dragonoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission2capt.Visible = False
        End If
    End Sub

    Private Sub dragonform_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseClick

    End Sub

    Private Sub dragonform_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs on Back's Close and on the window's own close button alike, so both ways of
        ' closing bring MainForm back.
        MainForm.Show()
    End Sub

End Class
