''' <summary>
''' Shows a list of eighteen rows as a menu. Selecting a row shows the matching caption label and
''' hides the rest, and the Next button opens the form for that row and hides this one. Row index n
''' maps to caption and form number n + 1: row 0 gives mission1capt and omegam01form. The Back
''' button and any other close of this form bring MainForm back, because FormClosing shows it as
''' well. Both buttons swap between dark and light images on hover, with sounds played through
''' My.Computer.Audio, and the list is owner-drawn so a selected row gets a dark green fill.
''' </summary>
Public Class omegaform
    Inherits System.Windows.Forms.Form

#Region ""
    ''' <summary>
    ''' Runs once when the form first loads and gives both buttons their dark resting look. The
    ''' MouseLeave handlers set the same images, so a button looks the same whether the pointer has
    ''' never touched it or has just left it.
    ''' </summary>
    Private Sub omegaform_Load(ByVal sender As Object, _
                               ByVal e As System.EventArgs) Handles MyBase.Load

        ' Stretch scales the image to fill the whole button, whatever the image's own pixel size.
        ' Every image swap in this class sets the layout again alongside the image.
        OmegaBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegaBackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        OmegaNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegaNextBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch

    End Sub
    ''' <summary>
    ''' Returns to MainForm. The click sound plays first and blocks, so this form stays on screen
    ''' until the sound ends and only then closes.
    ''' </summary>
    Private Sub OmegaBackBtn_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles OmegaBackBtn.Click

        ' WaitToComplete makes Play return only after the sound has finished. It holds the UI
        ' thread for that time, so no other event of this form is handled meanwhile.
        My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)

        ' Close raises FormClosing, whose handler already shows MainForm, so MainForm is visible
        ' by the time the next line runs.
        Me.Close()
        ' Together with the FormClosing handler, this means MainForm is shown on every path that
        ' closes this form. Calling Show on a form that is already visible leaves it visible.
        MainForm.Show()

    End Sub
    ''' <summary>
    ''' Gives the Back button its highlighted look while the pointer is over it; MouseLeave undoes
    ''' the image change.
    ''' </summary>
    Private Sub OmegaBackBtn_MouseEnter(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles OmegaBackBtn.MouseEnter

        OmegaBackBtn.BackgroundImage = My.Resources.backbtnlight
        OmegaBackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        ' Background mode starts the sound and returns at once, so the hover sound does not delay
        ' the image swap or the button's response.
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)

    End Sub
    ''' <summary>
    ''' Puts the Back button back to the dark image it got at load. Nothing here stops the hover
    ''' sound, which plays out on its own.
    ''' </summary>
    Private Sub OmegaBackBtn_MouseLeave(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles OmegaBackBtn.MouseLeave

        OmegaBackBtn.BackgroundImage = My.Resources.backbtndark
        OmegaBackBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch

    End Sub
    ''' <summary>
    ''' Opens the form for the selected row: row n opens the form numbered n + 1, so row 0 opens
    ''' omegam01form and row 17 opens omegam18form. With no row selected every test fails, and the
    ''' fall-through sound after End If plays instead.
    ''' </summary>
    Private Sub OmegaNextBtn_Click(ByVal sender As System.Object, _
                   ByVal e As System.EventArgs) Handles OmegaNextBtn.Click

        ' GetSelected throws ArgumentOutOfRangeException for an index at or past Items.Count. A
        ' chain that reaches a higher index therefore needs the list to keep all eighteen items.
        ' Only one row can be selected here, so at most one branch matches.
        If OmegaListBox.GetSelected(0) = True Then
            ' The click sound blocks until done, so the next form appears only after the sound has
            ' finished playing.
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            ' The target form is shown before this one is hidden, so there is no moment when
            ' neither form is on screen.
            omegam01form.Show()
            ' Hide, unlike Close, does not raise FormClosing, so MainForm is not shown here. This
            ' form also keeps its current state, including the selected row and the visible
            ' caption, if it is shown again later.
            Me.Hide()
            ' Leaving here stops the shmroll sound after End If from playing once a form has been
            ' opened. Every branch in the chain ends the same way.
            Exit Sub
        ElseIf OmegaListBox.GetSelected(1) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam02form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(2) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam03form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(3) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam04form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(4) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam05form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(5) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam06form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(6) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam07form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(7) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam08form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(8) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam09form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(9) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam10form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(10) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam11form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(11) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam12form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(12) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam13form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(13) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam14form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(14) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam15form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(15) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam16form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(16) = True Then
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam17form.Show()
            Me.Hide()
            Exit Sub
        ElseIf OmegaListBox.GetSelected(17) = True Then
            ' Index 17 is the highest index tested. A row at index 18 or beyond matches no branch
            ' and is treated the same as having no selection.
            My.Computer.Audio.Play(My.Resources.cornrclk, AudioPlayMode.WaitToComplete)
            omegam18form.Show()
            Me.Hide()
            Exit Sub
        End If
        ' Reached only when none of the tested rows is selected, for example before the user has
        ' picked anything. The sound plays to completion and the form stays as it is.
        My.Computer.Audio.Play(My.Resources.shmroll, AudioPlayMode.WaitToComplete)

    End Sub
    ''' <summary>
    ''' Mirrors the Back button's hover handling: the light image marks the hover state, and the
    ''' hover sound plays in Background mode so the swap is not delayed.
    ''' </summary>
    Private Sub OmegaNextBtn_MouseEnter(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles OmegaNextBtn.MouseEnter

        OmegaNextBtn.BackgroundImage = My.Resources.nextbtnlight
        OmegaNextBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        My.Computer.Audio.Play(My.Resources.cornron, AudioPlayMode.Background)

    End Sub
    ''' <summary>
    ''' Puts the Next button back to the dark image it got at load.
    ''' </summary>
    Private Sub OmegaNextBtn_MouseLeave(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles OmegaNextBtn.MouseLeave

        OmegaNextBtn.BackgroundImage = My.Resources.nextbtndark
        OmegaNextBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch

    End Sub
    ''' <summary>
    ''' Paints each row of the owner-drawn list. This event is raised only when the list's DrawMode
    ''' is not Normal, and then the handler must draw the row's background, text and focus cue
    ''' itself. The steps run back to front, so later ones draw over earlier ones.
    ''' </summary>
    Private Sub OmegaListBox_DrawItem(ByVal sender As System.Object, _
                                      ByVal e As System.Windows.Forms.DrawItemEventArgs) _
                                      Handles OmegaListBox.DrawItem

        ' Fills the row bounds with the default background, which for a selected row is the system
        ' highlight colour. The green fill below then covers it.
        e.DrawBackground()

        ' State is a set of bit flags, so And isolates the Selected flag, and a row that is both
        ' selected and focused still passes. For such a row the DarkGreen rectangle replaces the
        ' default highlight over the whole of e.Bounds.
        If ((e.State And DrawItemState.Selected) = DrawItemState.Selected) Then _
            e.Graphics.FillRectangle(Brushes.DarkGreen, e.Bounds)

        ' e.ForeColor already reflects the row state, so selected text gets the highlight text
        ' colour. A new brush is made for each row on each repaint, and Using disposes it once the
        ' row is drawn.
        Using brush As New SolidBrush(e.ForeColor)
            ' GetItemText returns the item's display text, honouring DisplayMember, and DrawString
            ' lays the text out inside the row rectangle.
            e.Graphics.DrawString(OmegaListBox.GetItemText(OmegaListBox.Items(e.Index)), _
            e.Font, brush, e.Bounds)

        End Using

        ' Drawn last so the dotted focus outline sits on top of the fill and the text.
        ' DrawFocusRectangle draws it only when the row state includes Focus.
        e.DrawFocusRectangle()

    End Sub
    ''' <summary>
    ''' Keeps exactly one caption label visible to match the selected row. Row n shows the label
    ''' numbered n + 1, and each branch hides the overview caption and the other seventeen mission
    ''' captions. The order of the assignments inside a branch does not change the end state: one
    ''' label is True and the rest are False.
    ''' </summary>
    Private Sub OmegaListBox_SelectedIndexChanged(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs) _
                                                  Handles OmegaListBox.SelectedIndexChanged

        ' If nothing is selected, or the selected index is beyond 17, no branch matches and the
        ' captions stay as they were. The label of the last matched row therefore remains shown.
        If OmegaListBox.GetSelected(0) = True Then
            ' Example: selecting row 0 shows mission1capt and leaves omegaoverviewcapt and
            ' mission2capt through mission18capt hidden.
            mission1capt.Visible = True
            ' Every branch hides the overview caption, and no handler in this class sets it back
            ' to True. Once any row is picked, it stays hidden for the life of this form instance.
            omegaoverviewcapt.Visible = False
            mission2capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(1) = True Then
            mission2capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(2) = True Then
            mission3capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission2capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(3) = True Then
            mission4capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission2capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(4) = True Then
            mission5capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission2capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(5) = True Then
            mission6capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission2capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(6) = True Then
            mission7capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission2capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(7) = True Then
            mission8capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission2capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(8) = True Then
            mission9capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission2capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(9) = True Then
            mission10capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission2capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(10) = True Then
            mission11capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission2capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(11) = True Then
            mission12capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission2capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(12) = True Then
            mission13capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission2capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(13) = True Then
            mission14capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission2capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(14) = True Then
            mission15capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission2capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(15) = True Then
            mission16capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission2capt.Visible = False
            mission17capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(16) = True Then
            mission17capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission2capt.Visible = False
            mission18capt.Visible = False
            Exit Sub
        ElseIf OmegaListBox.GetSelected(17) = True Then
            ' The last branch: row 17 shows mission18capt and hides the overview caption and
            ' mission1capt through mission17capt.
            mission18capt.Visible = True
            omegaoverviewcapt.Visible = False
            mission1capt.Visible = False
            mission3capt.Visible = False
            mission4capt.Visible = False
            mission5capt.Visible = False
            mission6capt.Visible = False
            mission7capt.Visible = False
            mission8capt.Visible = False
            mission9capt.Visible = False
            mission10capt.Visible = False
            mission11capt.Visible = False
            mission12capt.Visible = False
            mission13capt.Visible = False
            mission14capt.Visible = False
            mission15capt.Visible = False
            mission16capt.Visible = False
            mission17capt.Visible = False
            mission2capt.Visible = False
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Takes EventArgs rather than MouseEventArgs, which VB accepts through relaxed delegate
    ''' conversion. With an empty body, a click on the form's own surface does nothing here.
    ''' </summary>
    Private Sub omegaform_MouseClick(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) Handles Me.MouseClick
    End Sub
    ''' <summary>
    ''' Runs on every close of this form, whether it comes from the Back button's Close call or the
    ''' window's own close box, and brings MainForm back in each case. Hiding this form from the
    ''' Next button does not raise this event.
    ''' </summary>
    Private Sub omegaform_FormClosing(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Showing MainForm does not cancel the close: e.Cancel is left False, so this form still
        ' closes after MainForm appears.
        MainForm.Show()

    End Sub
#End Region
End Class
