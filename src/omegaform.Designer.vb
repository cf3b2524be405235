<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class omegaform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(omegaform))
        Me.OmegaBackBtn = New System.Windows.Forms.Button
        Me.OmegaListBox = New System.Windows.Forms.ListBox
        Me.OmegaNextBtn = New System.Windows.Forms.Button
        Me.omegaoverviewcapt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission1capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission2capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission3capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission4capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission5capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission6capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission7capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission8capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission9capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission10capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission11capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission12capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission13capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission14capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission15capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission16capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission17capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.mission18capt = New OmegaSquadronLauncher.TransparentRichTextBox
        Me.SuspendLayout()
        '
        'OmegaBackBtn
        '
        Me.OmegaBackBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OmegaBackBtn.BackColor = System.Drawing.Color.Transparent
        Me.OmegaBackBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OmegaBackBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OmegaBackBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.OmegaBackBtn.FlatAppearance.BorderSize = 0
        Me.OmegaBackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.OmegaBackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegaBackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OmegaBackBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OmegaBackBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegaBackBtn.ImageKey = "(none)"
        Me.OmegaBackBtn.Location = New System.Drawing.Point(30, 0)
        Me.OmegaBackBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.OmegaBackBtn.Name = "OmegaBackBtn"
        Me.OmegaBackBtn.Size = New System.Drawing.Size(158, 34)
        Me.OmegaBackBtn.TabIndex = 5
        Me.OmegaBackBtn.Text = "BACK"
        Me.OmegaBackBtn.UseVisualStyleBackColor = False
        '
        'OmegaListBox
        '
        Me.OmegaListBox.BackColor = System.Drawing.Color.Black
        Me.OmegaListBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OmegaListBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.OmegaListBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegaListBox.FormattingEnabled = True
        Me.OmegaListBox.ItemHeight = 15
        Me.OmegaListBox.Items.AddRange(New Object() {"Abandoned", "Strategic Retreat", "Fashionably Late", "Forcing the Hand", "Defectors", "Under the Radar", "Downing the Wolves", "When You Want Something Done Right", "Disappearance", "Rebels", "Party Crashers", "War Crimes", "Pushing Ahead", "Jailor", "Rest and Recuperation", "Furies Resurrected", "Guerrilla", "Sacrifice"})
        Me.OmegaListBox.Location = New System.Drawing.Point(54, 47)
        Me.OmegaListBox.Margin = New System.Windows.Forms.Padding(2)
        Me.OmegaListBox.Name = "OmegaListBox"
        Me.OmegaListBox.Size = New System.Drawing.Size(383, 270)
        Me.OmegaListBox.TabIndex = 7
        '
        'OmegaNextBtn
        '
        Me.OmegaNextBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OmegaNextBtn.BackColor = System.Drawing.Color.Transparent
        Me.OmegaNextBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OmegaNextBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OmegaNextBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.OmegaNextBtn.FlatAppearance.BorderSize = 0
        Me.OmegaNextBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.OmegaNextBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegaNextBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OmegaNextBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OmegaNextBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegaNextBtn.ImageKey = "(none)"
        Me.OmegaNextBtn.Location = New System.Drawing.Point(597, 0)
        Me.OmegaNextBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.OmegaNextBtn.Name = "OmegaNextBtn"
        Me.OmegaNextBtn.Size = New System.Drawing.Size(158, 34)
        Me.OmegaNextBtn.TabIndex = 30
        Me.OmegaNextBtn.Text = "BRIEFING"
        Me.OmegaNextBtn.UseVisualStyleBackColor = False
        '
        'omegaoverviewcapt
        '
        Me.omegaoverviewcapt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.omegaoverviewcapt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.omegaoverviewcapt.Location = New System.Drawing.Point(471, 66)
        Me.omegaoverviewcapt.Margin = New System.Windows.Forms.Padding(2)
        Me.omegaoverviewcapt.Name = "omegaoverviewcapt"
        Me.omegaoverviewcapt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.omegaoverviewcapt.Size = New System.Drawing.Size(271, 251)
        Me.omegaoverviewcapt.TabIndex = 31
        Me.omegaoverviewcapt.Text = resources.GetString("omegaoverviewcapt.Text")
        '
        'mission1capt
        '
        Me.mission1capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission1capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission1capt.Location = New System.Drawing.Point(471, 66)
        Me.mission1capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission1capt.Name = "mission1capt"
        Me.mission1capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission1capt.Size = New System.Drawing.Size(271, 251)
        Me.mission1capt.TabIndex = 32
        Me.mission1capt.Text = resources.GetString("mission1capt.Text")
        Me.mission1capt.Visible = False
        '
        'mission2capt
        '
        Me.mission2capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission2capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission2capt.Location = New System.Drawing.Point(471, 66)
        Me.mission2capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission2capt.Name = "mission2capt"
        Me.mission2capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission2capt.Size = New System.Drawing.Size(271, 251)
        Me.mission2capt.TabIndex = 33
        Me.mission2capt.Text = "MISSION 2 - Strategic Retreat" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Having rendezvoused with survivors, Omega Squadron must lead an assault on the Eagle's" & _
            " Nest One launch pad in order to escape the moon and join the NSDF on Mars."
        Me.mission2capt.Visible = False
        '
        'mission3capt
        '
        Me.mission3capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission3capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission3capt.Location = New System.Drawing.Point(471, 66)
        Me.mission3capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission3capt.Name = "mission3capt"
        Me.mission3capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission3capt.Size = New System.Drawing.Size(271, 251)
        Me.mission3capt.TabIndex = 34
        Me.mission3capt.Text = "MISSION 3 - Fashionably Late" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "The battle for the bio-metal rages on Mars, and the members of Omega Squadron must" & _
            " defend the NSDF's new alien prize."
        Me.mission3capt.Visible = False
        '
        'mission4capt
        '
        Me.mission4capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission4capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission4capt.Location = New System.Drawing.Point(471, 66)
        Me.mission4capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission4capt.Name = "mission4capt"
        Me.mission4capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission4capt.Size = New System.Drawing.Size(271, 251)
        Me.mission4capt.TabIndex = 35
        Me.mission4capt.Text = "MISSION 4 - Forcing the Hand" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Shiny new unit configurations in hand, Omega Squadron moves to ensure victory for " & _
            "the NSDF on Mars."
        Me.mission4capt.Visible = False
        '
        'mission5capt
        '
        Me.mission5capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission5capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission5capt.Location = New System.Drawing.Point(471, 66)
        Me.mission5capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission5capt.Name = "mission5capt"
        Me.mission5capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission5capt.Size = New System.Drawing.Size(271, 251)
        Me.mission5capt.TabIndex = 36
        Me.mission5capt.Text = "MISSION 5 - Defectors" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Feeling the the might of the NSDF, certain members of the CCA have declared inten" & _
            "tion to defect, and bring valuable technology with them." & Global.Microsoft.VisualBasic.ChrW(10)
        Me.mission5capt.Visible = False
        '
        'mission6capt
        '
        Me.mission6capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission6capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission6capt.Location = New System.Drawing.Point(471, 66)
        Me.mission6capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission6capt.Name = "mission6capt"
        Me.mission6capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission6capt.Size = New System.Drawing.Size(271, 251)
        Me.mission6capt.TabIndex = 37
        Me.mission6capt.Text = "MISSION 6 - Under the Radar" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrenched on Venus, Omega Squadron must find a crack in the defenses of the CCA a" & _
            "s to let the rest of the NSDF through to begin the main assault." & Global.Microsoft.VisualBasic.ChrW(10)
        Me.mission6capt.Visible = False
        '
        'mission7capt
        '
        Me.mission7capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission7capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission7capt.Location = New System.Drawing.Point(471, 66)
        Me.mission7capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission7capt.Name = "mission7capt"
        Me.mission7capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission7capt.Size = New System.Drawing.Size(271, 251)
        Me.mission7capt.TabIndex = 38
        Me.mission7capt.Text = "MISSION 7 - Downing the Wolves" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "The CCA have brought to bear powerful alien walker technology derived from Cthonian" & _
            " relics. Omega Squadron will liberate these relics from the elite of the CCA eli" & _
            "te."
        Me.mission7capt.Visible = False
        '
        'mission8capt
        '
        Me.mission8capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission8capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission8capt.Location = New System.Drawing.Point(471, 66)
        Me.mission8capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission8capt.Name = "mission8capt"
        Me.mission8capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission8capt.Size = New System.Drawing.Size(271, 251)
        Me.mission8capt.TabIndex = 39
        Me.mission8capt.Text = "MISSION 8 - When You Want Something Done Right" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "On Io, NSDF forces are taking heavy hits from sniper teams. Eliminate these sniper" & _
            "s, reclaim and revive an NSDF base for Omega Squadron."
        Me.mission8capt.Visible = False
        '
        'mission9capt
        '
        Me.mission9capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission9capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission9capt.Location = New System.Drawing.Point(471, 66)
        Me.mission9capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission9capt.Name = "mission9capt"
        Me.mission9capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission9capt.Size = New System.Drawing.Size(271, 251)
        Me.mission9capt.TabIndex = 40
        Me.mission9capt.Text = "MISSION 9 - Disappearance" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "An entire NSDF platoon has gone missing. Omega Squadron must crush the CCA and tr" & _
            "ack down the missing NSDF units."
        Me.mission9capt.Visible = False
        '
        'mission10capt
        '
        Me.mission10capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission10capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission10capt.Location = New System.Drawing.Point(471, 66)
        Me.mission10capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission10capt.Name = "mission10capt"
        Me.mission10capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission10capt.Size = New System.Drawing.Size(271, 251)
        Me.mission10capt.TabIndex = 41
        Me.mission10capt.Text = "MISSION 10 - Rebels" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Rebellion! In objection to alleged biometal experiments, a few of the NSDF have tra" & _
            "velled to a frigid moon to set up a resistance.  Sedition cannot be tolerated."
        Me.mission10capt.Visible = False
        '
        'mission11capt
        '
        Me.mission11capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission11capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission11capt.Location = New System.Drawing.Point(471, 66)
        Me.mission11capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission11capt.Name = "mission11capt"
        Me.mission11capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission11capt.Size = New System.Drawing.Size(271, 251)
        Me.mission11capt.TabIndex = 42
        Me.mission11capt.Text = "MISSION 11 - Party Crashers" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Omega Squadron is recalled to venus to deal with a new threat."
        Me.mission11capt.Visible = False
        '
        'mission12capt
        '
        Me.mission12capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission12capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission12capt.Location = New System.Drawing.Point(471, 66)
        Me.mission12capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission12capt.Name = "mission12capt"
        Me.mission12capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission12capt.Size = New System.Drawing.Size(271, 251)
        Me.mission12capt.TabIndex = 43
        Me.mission12capt.Text = "MISSION 12 - War Crimes" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "With venus secure, the Chinese threat to NSDF bastions on Mars must be dealt with." & _
            ""
        Me.mission12capt.Visible = False
        '
        'mission13capt
        '
        Me.mission13capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission13capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission13capt.Location = New System.Drawing.Point(471, 66)
        Me.mission13capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission13capt.Name = "mission13capt"
        Me.mission13capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission13capt.Size = New System.Drawing.Size(271, 251)
        Me.mission13capt.TabIndex = 44
        Me.mission13capt.Text = "MISSION 13 - Pushing Ahead" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "The NSDF is spread too thin- the Chinese must be contained to Ganymede."
        Me.mission13capt.Visible = False
        '
        'mission14capt
        '
        Me.mission14capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission14capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission14capt.Location = New System.Drawing.Point(471, 66)
        Me.mission14capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission14capt.Name = "mission14capt"
        Me.mission14capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission14capt.Size = New System.Drawing.Size(271, 251)
        Me.mission14capt.TabIndex = 45
        Me.mission14capt.Text = "MISSION 14 - Jailor" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Omega Squadron will Punish a foolish CCA commander for attempting a brazen retreat " & _
            "by stealing his recycler."
        Me.mission14capt.Visible = False
        '
        'mission15capt
        '
        Me.mission15capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission15capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission15capt.Location = New System.Drawing.Point(471, 66)
        Me.mission15capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission15capt.Name = "mission15capt"
        Me.mission15capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission15capt.Size = New System.Drawing.Size(271, 251)
        Me.mission15capt.TabIndex = 46
        Me.mission15capt.Text = "MISSION 15 - Rest and Recuperation" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Enjoy a short reprive from the front lines. Oversee scrap collection operations" & _
            " on Europa." & Global.Microsoft.VisualBasic.ChrW(10)
        Me.mission15capt.Visible = False
        '
        'mission16capt
        '
        Me.mission16capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission16capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission16capt.Location = New System.Drawing.Point(471, 66)
        Me.mission16capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission16capt.Name = "mission16capt"
        Me.mission16capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission16capt.Size = New System.Drawing.Size(271, 251)
        Me.mission16capt.TabIndex = 47
        Me.mission16capt.Text = "MISSION 16 - Furies Resurrected" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "The CCA have successfully deployed the fury technology on Titan. You must defend t" & _
            "he last operational NSDF base on Titan."
        Me.mission16capt.Visible = False
        '
        'mission17capt
        '
        Me.mission17capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission17capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission17capt.Location = New System.Drawing.Point(471, 66)
        Me.mission17capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission17capt.Name = "mission17capt"
        Me.mission17capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission17capt.Size = New System.Drawing.Size(271, 251)
        Me.mission17capt.TabIndex = 48
        Me.mission17capt.Text = "MISSION 17 - Guerrilla" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "The CCA have formally surrendered, but even united, human forces may not stand cha" & _
            "nce against the furies without every available production facility at their dispo" & _
            "sal."
        Me.mission17capt.Visible = False
        '
        'mission18capt
        '
        Me.mission18capt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mission18capt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mission18capt.Location = New System.Drawing.Point(471, 66)
        Me.mission18capt.Margin = New System.Windows.Forms.Padding(2)
        Me.mission18capt.Name = "mission18capt"
        Me.mission18capt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.mission18capt.Size = New System.Drawing.Size(271, 251)
        Me.mission18capt.TabIndex = 49
        Me.mission18capt.Text = "MISSION 18 - Sacrifice" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "While the remainder of human forces regroup behind lines for a major push  on T" & _
            "itan, Omega Squadron must press  ahead and strike at the furies in valiant sacrif" & _
            "ice."
        Me.mission18capt.Visible = False
        '
        'omegaform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.missionscreenomega
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.mission18capt)
        Me.Controls.Add(Me.mission17capt)
        Me.Controls.Add(Me.mission16capt)
        Me.Controls.Add(Me.mission15capt)
        Me.Controls.Add(Me.mission14capt)
        Me.Controls.Add(Me.mission13capt)
        Me.Controls.Add(Me.mission12capt)
        Me.Controls.Add(Me.mission11capt)
        Me.Controls.Add(Me.mission10capt)
        Me.Controls.Add(Me.mission9capt)
        Me.Controls.Add(Me.mission8capt)
        Me.Controls.Add(Me.mission7capt)
        Me.Controls.Add(Me.mission6capt)
        Me.Controls.Add(Me.mission5capt)
        Me.Controls.Add(Me.mission4capt)
        Me.Controls.Add(Me.mission3capt)
        Me.Controls.Add(Me.mission2capt)
        Me.Controls.Add(Me.mission1capt)
        Me.Controls.Add(Me.omegaoverviewcapt)
        Me.Controls.Add(Me.OmegaNextBtn)
        Me.Controls.Add(Me.OmegaListBox)
        Me.Controls.Add(Me.OmegaBackBtn)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "omegaform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Omega Squadron Missions"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents OmegaBackBtn As System.Windows.Forms.Button
    Friend WithEvents OmegaListBox As System.Windows.Forms.ListBox
    Private WithEvents OmegaNextBtn As System.Windows.Forms.Button
    Friend WithEvents omegaoverviewcapt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission1capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission2capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission3capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission4capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission5capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission6capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission7capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission8capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission9capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission10capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission11capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission12capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission13capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission14capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission15capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission16capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission17capt As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents mission18capt As OmegaSquadronLauncher.TransparentRichTextBox
End Class
