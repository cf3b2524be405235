<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creditsform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(creditsform))
        Me.CreditsBackBtn = New System.Windows.Forms.Button()
        Me.creditstext1 = New System.Windows.Forms.Label()
        Me.creditstext2 = New System.Windows.Forms.Label()
        Me.creditstext3 = New System.Windows.Forms.Label()
        Me.creditstext4 = New System.Windows.Forms.Label()
        Me.creditsheader = New System.Windows.Forms.PictureBox()
        Me.aliasbutton = New System.Windows.Forms.Button()
        Me.secretCredits = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.creditsheader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CreditsBackBtn
        '
        Me.CreditsBackBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CreditsBackBtn.BackColor = System.Drawing.Color.Transparent
        Me.CreditsBackBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CreditsBackBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CreditsBackBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.CreditsBackBtn.FlatAppearance.BorderSize = 0
        Me.CreditsBackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.CreditsBackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CreditsBackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreditsBackBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditsBackBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CreditsBackBtn.ImageKey = "(none)"
        Me.CreditsBackBtn.Location = New System.Drawing.Point(30, 0)
        Me.CreditsBackBtn.Name = "CreditsBackBtn"
        Me.CreditsBackBtn.Size = New System.Drawing.Size(158, 34)
        Me.CreditsBackBtn.TabIndex = 5
        Me.CreditsBackBtn.Text = "BACK"
        Me.CreditsBackBtn.UseVisualStyleBackColor = False
        '
        'creditstext1
        '
        Me.creditstext1.AutoSize = True
        Me.creditstext1.BackColor = System.Drawing.Color.Transparent
        Me.creditstext1.Location = New System.Drawing.Point(41, 213)
        Me.creditstext1.Name = "creditstext1"
        Me.creditstext1.Size = New System.Drawing.Size(133, 285)
        Me.creditstext1.TabIndex = 6
        Me.creditstext1.Text = "LAUNCHER TEAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PRODUCER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Microso" & _
    "ft Visual Basic " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2010 Express" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FORMS" & _
    " MANAGER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MOTIVATION" & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tin Moth" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BACKGROUNDS AND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SOUND" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activision" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'creditstext2
        '
        Me.creditstext2.AutoSize = True
        Me.creditstext2.BackColor = System.Drawing.Color.Transparent
        Me.creditstext2.Location = New System.Drawing.Point(179, 213)
        Me.creditstext2.Name = "creditstext2"
        Me.creditstext2.Size = New System.Drawing.Size(142, 225)
        Me.creditstext2.TabIndex = 7
        Me.creditstext2.Text = "STORY TEAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "DIRECTOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet" & _
    " Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EXECTUIVE PRODUCER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EDITOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet " & _
    "Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SCRIPTING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'creditstext3
        '
        Me.creditstext3.AutoSize = True
        Me.creditstext3.BackColor = System.Drawing.Color.Transparent
        Me.creditstext3.Location = New System.Drawing.Point(327, 213)
        Me.creditstext3.Name = "creditstext3"
        Me.creditstext3.Size = New System.Drawing.Size(106, 210)
        Me.creditstext3.TabIndex = 8
        Me.creditstext3.Text = "MAPPING TEAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TERRAINING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet" & _
    " Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEXTURING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ODF SPECIALIST" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet" & _
    " Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BALANCE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rivet Wren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'creditstext4
        '
        Me.creditstext4.AutoSize = True
        Me.creditstext4.BackColor = System.Drawing.Color.Transparent
        Me.creditstext4.Location = New System.Drawing.Point(572, 213)
        Me.creditstext4.Name = "creditstext4"
        Me.creditstext4.Size = New System.Drawing.Size(178, 180)
        Me.creditstext4.TabIndex = 9
        Me.creditstext4.Text = resources.GetString("creditstext4.Text")
        '
        'creditsheader
        '
        Me.creditsheader.BackColor = System.Drawing.Color.Transparent
        Me.creditsheader.BackgroundImage = Global.OmegaSquadronLauncher.My.Resources.Resources.omega3dbzfulltitle
        Me.creditsheader.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.creditsheader.InitialImage = Global.OmegaSquadronLauncher.My.Resources.Resources.omega3dbzfulltitle
        Me.creditsheader.Location = New System.Drawing.Point(215, 72)
        Me.creditsheader.Name = "creditsheader"
        Me.creditsheader.Size = New System.Drawing.Size(350, 139)
        Me.creditsheader.TabIndex = 10
        Me.creditsheader.TabStop = False
        '
        'aliasbutton
        '
        Me.aliasbutton.BackColor = System.Drawing.Color.Transparent
        Me.aliasbutton.FlatAppearance.BorderSize = 0
        Me.aliasbutton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.aliasbutton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.aliasbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.aliasbutton.Location = New System.Drawing.Point(352, 539)
        Me.aliasbutton.Name = "aliasbutton"
        Me.aliasbutton.Size = New System.Drawing.Size(71, 11)
        Me.aliasbutton.TabIndex = 11
        Me.aliasbutton.UseVisualStyleBackColor = False
        '
        'secretCredits
        '
        Me.secretCredits.AutoSize = True
        Me.secretCredits.BackColor = System.Drawing.Color.Transparent
        Me.secretCredits.Font = New System.Drawing.Font("Corbel", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.secretCredits.Location = New System.Drawing.Point(198, 469)
        Me.secretCredits.Name = "secretCredits"
        Me.secretCredits.Size = New System.Drawing.Size(379, 20)
        Me.secretCredits.TabIndex = 12
        Me.secretCredits.Text = "This map pack was created by Alex Sample aka. 'Rivet Wren'. I hope you enjoy" & _
    ", and I'll see you in the 'Zone!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "email: contact@mapmaker.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.secretCredits.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.secretCredits.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(439, 213)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 150)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "BUG SQUASHING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tin Moth" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "quillstorm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
    "red kiwi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gx Falcons" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "JoeR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tom ""Mega" & _
    "tom"" Fielder" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gloomhand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ladlemaster" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Br" & _
    "ave x Striker"
        '
        'creditsform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = Global.OmegaSquadronLauncher.My.Resources.Resources.creditsbackground
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.secretCredits)
        Me.Controls.Add(Me.aliasbutton)
        Me.Controls.Add(Me.creditsheader)
        Me.Controls.Add(Me.creditstext4)
        Me.Controls.Add(Me.creditstext3)
        Me.Controls.Add(Me.creditstext2)
        Me.Controls.Add(Me.creditstext1)
        Me.Controls.Add(Me.CreditsBackBtn)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "creditsform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Credits"
        Me.TopMost = True
        CType(Me.creditsheader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents CreditsBackBtn As System.Windows.Forms.Button
    Friend WithEvents creditstext1 As System.Windows.Forms.Label
    Friend WithEvents creditstext2 As System.Windows.Forms.Label
    Friend WithEvents creditstext3 As System.Windows.Forms.Label
    Friend WithEvents creditstext4 As System.Windows.Forms.Label
    Friend WithEvents creditsheader As System.Windows.Forms.PictureBox
    Friend WithEvents aliasbutton As System.Windows.Forms.Button
    Friend WithEvents secretCredits As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
