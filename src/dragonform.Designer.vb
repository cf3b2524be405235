<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dragonform
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dragonform))
        Me.DragonBackBtn = New System.Windows.Forms.Button()
        Me.DragonListBox = New System.Windows.Forms.ListBox()
        Me.DragonNextBtn = New System.Windows.Forms.Button()
        Me.mission8capt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.mission7capt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.mission6capt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.mission5capt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.mission4capt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.mission3capt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.mission2capt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.mission1capt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.dragonoverviewcapt = New OmegaSquadronLauncher.TransparentRichTextBox()
        Me.SuspendLayout()
        '
        'DragonBackBtn
        '
        Me.DragonBackBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DragonBackBtn.BackColor = System.Drawing.Color.Transparent
        Me.DragonBackBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.DragonBackBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DragonBackBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.DragonBackBtn.FlatAppearance.BorderSize = 0
        Me.DragonBackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.DragonBackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonBackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DragonBackBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DragonBackBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonBackBtn.ImageKey = "(none)"
        Me.DragonBackBtn.Location = New System.Drawing.Point(30, 0)
        Me.DragonBackBtn.Name = "DragonBackBtn"
        Me.DragonBackBtn.Size = New System.Drawing.Size(158, 34)
        Me.DragonBackBtn.TabIndex = 5
        Me.DragonBackBtn.Text = "BACK"
        Me.DragonBackBtn.UseVisualStyleBackColor = False
        '
        'DragonListBox
        '
        Me.DragonListBox.BackColor = System.Drawing.Color.Black
        Me.DragonListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DragonListBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.DragonListBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonListBox.FormattingEnabled = True
        Me.DragonListBox.ItemHeight = 15
        Me.DragonListBox.Items.AddRange(New Object() {"Red Storm", "Dragon's Flame", "Iced Alliance", "Hot Persuit", "Crushing Resolve", "Trapped", "Undercut", "Heart of the Dragon"})
        Me.DragonListBox.Location = New System.Drawing.Point(54, 47)
        Me.DragonListBox.Name = "DragonListBox"
        Me.DragonListBox.Size = New System.Drawing.Size(383, 270)
        Me.DragonListBox.TabIndex = 7
        '
        'DragonNextBtn
        '
        Me.DragonNextBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DragonNextBtn.BackColor = System.Drawing.Color.Transparent
        Me.DragonNextBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.DragonNextBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DragonNextBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.DragonNextBtn.FlatAppearance.BorderSize = 0
        Me.DragonNextBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.DragonNextBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonNextBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DragonNextBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DragonNextBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonNextBtn.ImageKey = "(none)"
        Me.DragonNextBtn.Location = New System.Drawing.Point(597, 0)
        Me.DragonNextBtn.Name = "DragonNextBtn"
        Me.DragonNextBtn.Size = New System.Drawing.Size(158, 34)
        Me.DragonNextBtn.TabIndex = 30
        Me.DragonNextBtn.Text = "BRIEFING"
        Me.DragonNextBtn.UseVisualStyleBackColor = False
        '
        'mission8capt
        '
        Me.mission8capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission8capt.ForeColor = System.Drawing.Color.Red
        Me.mission8capt.Location = New System.Drawing.Point(471, 66)
        Me.mission8capt.Name = "mission8capt"
        Me.mission8capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission8capt.Size = New System.Drawing.Size(271, 251)
        Me.mission8capt.TabIndex = 39
        Me.mission8capt.Text = resources.GetString("mission8capt.Text")
        Me.mission8capt.Visible = False
        '
        'mission7capt
        '
        Me.mission7capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission7capt.ForeColor = System.Drawing.Color.Red
        Me.mission7capt.Location = New System.Drawing.Point(471, 66)
        Me.mission7capt.Name = "mission7capt"
        Me.mission7capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission7capt.Size = New System.Drawing.Size(271, 251)
        Me.mission7capt.TabIndex = 38
        Me.mission7capt.Text = resources.GetString("mission7capt.Text")
        Me.mission7capt.Visible = False
        '
        'mission6capt
        '
        Me.mission6capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission6capt.ForeColor = System.Drawing.Color.Red
        Me.mission6capt.Location = New System.Drawing.Point(471, 66)
        Me.mission6capt.Name = "mission6capt"
        Me.mission6capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission6capt.Size = New System.Drawing.Size(271, 251)
        Me.mission6capt.TabIndex = 37
        Me.mission6capt.Text = resources.GetString("mission6capt.Text")
        Me.mission6capt.Visible = False
        '
        'mission5capt
        '
        Me.mission5capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission5capt.ForeColor = System.Drawing.Color.Red
        Me.mission5capt.Location = New System.Drawing.Point(471, 66)
        Me.mission5capt.Name = "mission5capt"
        Me.mission5capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission5capt.Size = New System.Drawing.Size(271, 251)
        Me.mission5capt.TabIndex = 36
        Me.mission5capt.Text = "MISSION 5 - Crushing Resolve" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "The People's Dragon must" & _
            " eliminte a Black Dog platoon threatening the Chinese scientists trying to crack " & _
            "CCA Pegaus database codes." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.mission5capt.Visible = False
        '
        'mission4capt
        '
        Me.mission4capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission4capt.ForeColor = System.Drawing.Color.Red
        Me.mission4capt.Location = New System.Drawing.Point(471, 66)
        Me.mission4capt.Name = "mission4capt"
        Me.mission4capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission4capt.Size = New System.Drawing.Size(271, 251)
        Me.mission4capt.TabIndex = 35
        Me.mission4capt.Text = "MISSION 4 - Hot Persuit" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "In order to secure the scrap nec" & _
            "essary to repair the damaged CRA carrier and reach Ganymede, The People's Dragon " & _
            "must deploy to claim a Black Dog controlled scrap field." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.mission4capt.Visible = False
        '
        'mission3capt
        '
        Me.mission3capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission3capt.ForeColor = System.Drawing.Color.Red
        Me.mission3capt.Location = New System.Drawing.Point(471, 66)
        Me.mission3capt.Name = "mission3capt"
        Me.mission3capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission3capt.Size = New System.Drawing.Size(271, 251)
        Me.mission3capt.TabIndex = 34
        Me.mission3capt.Text = resources.GetString("mission3capt.Text")
        Me.mission3capt.Visible = False
        '
        'mission2capt
        '
        Me.mission2capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission2capt.ForeColor = System.Drawing.Color.Red
        Me.mission2capt.Location = New System.Drawing.Point(471, 66)
        Me.mission2capt.Name = "mission2capt"
        Me.mission2capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission2capt.Size = New System.Drawing.Size(271, 251)
        Me.mission2capt.TabIndex = 33
        Me.mission2capt.Text = "MISSION 2 - Dragon's Flame" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Looking to stay one step ahead o" & _
            "f the NSDF, the CRA move to eliminate an NSDF communications hub on Venus." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.mission2capt.Visible = False
        '
        'mission1capt
        '
        Me.mission1capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission1capt.ForeColor = System.Drawing.Color.Red
        Me.mission1capt.Location = New System.Drawing.Point(471, 66)
        Me.mission1capt.Name = "mission1capt"
        Me.mission1capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission1capt.Size = New System.Drawing.Size(271, 251)
        Me.mission1capt.TabIndex = 32
        Me.mission1capt.Text = resources.GetString("mission1capt.Text")
        Me.mission1capt.Visible = False
        '
        'dragonoverviewcapt
        '
        Me.dragonoverviewcapt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dragonoverviewcapt.ForeColor = System.Drawing.Color.Red
        Me.dragonoverviewcapt.Location = New System.Drawing.Point(471, 66)
        Me.dragonoverviewcapt.Name = "dragonoverviewcapt"
        Me.dragonoverviewcapt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.dragonoverviewcapt.Size = New System.Drawing.Size(271, 251)
        Me.dragonoverviewcapt.TabIndex = 31
        Me.dragonoverviewcapt.Text = resources.GetString("dragonoverviewcapt.Text")
        '
        'dragonform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.missionscreendragon
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.mission8capt)
        Me.Controls.Add(Me.mission7capt)
        Me.Controls.Add(Me.mission6capt)
        Me.Controls.Add(Me.mission5capt)
        Me.Controls.Add(Me.mission4capt)
        Me.Controls.Add(Me.mission3capt)
        Me.Controls.Add(Me.mission2capt)
        Me.Controls.Add(Me.mission1capt)
        Me.Controls.Add(Me.dragonoverviewcapt)
        Me.Controls.Add(Me.DragonNextBtn)
        Me.Controls.Add(Me.DragonListBox)
        Me.Controls.Add(Me.DragonBackBtn)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Red
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "dragonform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "The People's Dragon Missions"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents DragonBackBtn As System.Windows.Forms.Button
    Friend WithEvents DragonListBox As System.Windows.Forms.ListBox
    Private WithEvents DragonNextBtn As System.Windows.Forms.Button
    Friend WithEvents dragonoverviewcapt As TransparentRichTextBox
    Friend WithEvents mission1capt As TransparentRichTextBox
    Friend WithEvents mission2capt As TransparentRichTextBox
    Friend WithEvents mission3capt As TransparentRichTextBox
    Friend WithEvents mission4capt As TransparentRichTextBox
    Friend WithEvents mission5capt As TransparentRichTextBox
    Friend WithEvents mission6capt As TransparentRichTextBox
    Friend WithEvents mission7capt As TransparentRichTextBox
    Friend WithEvents mission8capt As TransparentRichTextBox
End Class
