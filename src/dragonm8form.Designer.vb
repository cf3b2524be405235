<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dragonm8form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dragonm8form))
        Me.DragonmBackBtn = New System.Windows.Forms.Button()
        Me.DragonmNextBtn = New System.Windows.Forms.Button()
        Me.scrollblocker = New System.Windows.Forms.PictureBox()
        Me.marsplanet = New System.Windows.Forms.PictureBox()
        Me.marsweather = New System.Windows.Forms.Label()
        Me.venusplanet = New System.Windows.Forms.PictureBox()
        Me.venusweather = New System.Windows.Forms.Label()
        Me.ioplanet = New System.Windows.Forms.PictureBox()
        Me.ioweather = New System.Windows.Forms.Label()
        Me.europaweather = New System.Windows.Forms.Label()
        Me.europaplanet = New System.Windows.Forms.PictureBox()
        Me.ganymedeweather = New System.Windows.Forms.Label()
        Me.ganymedeplanet = New System.Windows.Forms.PictureBox()
        Me.titanplanet = New System.Windows.Forms.PictureBox()
        Me.titanweather = New System.Windows.Forms.Label()
        Me.dragonmtext = New OmegaSquadronLauncher.TransparentRichTextBox()
        CType(Me.scrollblocker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marsplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.venusplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ioplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.europaplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ganymedeplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.titanplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DragonmBackBtn
        '
        Me.DragonmBackBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DragonmBackBtn.BackColor = System.Drawing.Color.Transparent
        Me.DragonmBackBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.DragonmBackBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DragonmBackBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.DragonmBackBtn.FlatAppearance.BorderSize = 0
        Me.DragonmBackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.DragonmBackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonmBackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DragonmBackBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DragonmBackBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonmBackBtn.ImageKey = "(none)"
        Me.DragonmBackBtn.Location = New System.Drawing.Point(30, 0)
        Me.DragonmBackBtn.Name = "DragonmBackBtn"
        Me.DragonmBackBtn.Size = New System.Drawing.Size(158, 34)
        Me.DragonmBackBtn.TabIndex = 5
        Me.DragonmBackBtn.Text = "BACK"
        Me.DragonmBackBtn.UseVisualStyleBackColor = False
        '
        'DragonmNextBtn
        '
        Me.DragonmNextBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DragonmNextBtn.BackColor = System.Drawing.Color.Transparent
        Me.DragonmNextBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.DragonmNextBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DragonmNextBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.DragonmNextBtn.FlatAppearance.BorderSize = 0
        Me.DragonmNextBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.DragonmNextBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonmNextBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DragonmNextBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DragonmNextBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonmNextBtn.ImageKey = "(none)"
        Me.DragonmNextBtn.Location = New System.Drawing.Point(597, 0)
        Me.DragonmNextBtn.Name = "DragonmNextBtn"
        Me.DragonmNextBtn.Size = New System.Drawing.Size(158, 34)
        Me.DragonmNextBtn.TabIndex = 31
        Me.DragonmNextBtn.Text = "LAUNCH"
        Me.DragonmNextBtn.UseVisualStyleBackColor = False
        '
        'scrollblocker
        '
        Me.scrollblocker.BackColor = System.Drawing.Color.Transparent
        Me.scrollblocker.Location = New System.Drawing.Point(725, 64)
        Me.scrollblocker.Name = "scrollblocker"
        Me.scrollblocker.Size = New System.Drawing.Size(23, 427)
        Me.scrollblocker.TabIndex = 35
        Me.scrollblocker.TabStop = False
        '
        'marsplanet
        '
        Me.marsplanet.BackColor = System.Drawing.Color.Transparent
        Me.marsplanet.BackgroundImage = My.Resources.Resources.mars
        Me.marsplanet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.marsplanet.ErrorImage = Nothing
        Me.marsplanet.Location = New System.Drawing.Point(55, 49)
        Me.marsplanet.Margin = New System.Windows.Forms.Padding(0)
        Me.marsplanet.Name = "marsplanet"
        Me.marsplanet.Size = New System.Drawing.Size(376, 263)
        Me.marsplanet.TabIndex = 37
        Me.marsplanet.TabStop = False
        Me.marsplanet.Visible = False
        '
        'marsweather
        '
        Me.marsweather.AutoSize = True
        Me.marsweather.BackColor = System.Drawing.Color.Transparent
        Me.marsweather.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marsweather.Location = New System.Drawing.Point(59, 346)
        Me.marsweather.Name = "marsweather"
        Me.marsweather.Size = New System.Drawing.Size(244, 104)
        Me.marsweather.TabIndex = 38
        Me.marsweather.Text = resources.GetString("marsweather.Text")
        Me.marsweather.Visible = False
        '
        'venusplanet
        '
        Me.venusplanet.BackColor = System.Drawing.Color.Transparent
        Me.venusplanet.BackgroundImage = My.Resources.Resources.venus
        Me.venusplanet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.venusplanet.ErrorImage = Nothing
        Me.venusplanet.Location = New System.Drawing.Point(55, 49)
        Me.venusplanet.Margin = New System.Windows.Forms.Padding(0)
        Me.venusplanet.Name = "venusplanet"
        Me.venusplanet.Size = New System.Drawing.Size(376, 263)
        Me.venusplanet.TabIndex = 39
        Me.venusplanet.TabStop = False
        Me.venusplanet.Visible = False
        '
        'venusweather
        '
        Me.venusweather.AutoSize = True
        Me.venusweather.BackColor = System.Drawing.Color.Transparent
        Me.venusweather.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.venusweather.Location = New System.Drawing.Point(59, 346)
        Me.venusweather.Name = "venusweather"
        Me.venusweather.Size = New System.Drawing.Size(239, 104)
        Me.venusweather.TabIndex = 40
        Me.venusweather.Text = resources.GetString("venusweather.Text")
        Me.venusweather.Visible = False
        '
        'ioplanet
        '
        Me.ioplanet.BackColor = System.Drawing.Color.Transparent
        Me.ioplanet.BackgroundImage = My.Resources.Resources.io
        Me.ioplanet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ioplanet.ErrorImage = Nothing
        Me.ioplanet.Location = New System.Drawing.Point(55, 49)
        Me.ioplanet.Margin = New System.Windows.Forms.Padding(0)
        Me.ioplanet.Name = "ioplanet"
        Me.ioplanet.Size = New System.Drawing.Size(376, 263)
        Me.ioplanet.TabIndex = 41
        Me.ioplanet.TabStop = False
        Me.ioplanet.Visible = False
        '
        'ioweather
        '
        Me.ioweather.AutoSize = True
        Me.ioweather.BackColor = System.Drawing.Color.Transparent
        Me.ioweather.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ioweather.Location = New System.Drawing.Point(59, 346)
        Me.ioweather.Name = "ioweather"
        Me.ioweather.Size = New System.Drawing.Size(282, 104)
        Me.ioweather.TabIndex = 42
        Me.ioweather.Text = resources.GetString("ioweather.Text")
        Me.ioweather.Visible = False
        '
        'europaweather
        '
        Me.europaweather.AutoSize = True
        Me.europaweather.BackColor = System.Drawing.Color.Transparent
        Me.europaweather.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.europaweather.Location = New System.Drawing.Point(59, 346)
        Me.europaweather.Name = "europaweather"
        Me.europaweather.Size = New System.Drawing.Size(258, 104)
        Me.europaweather.TabIndex = 43
        Me.europaweather.Text = resources.GetString("europaweather.Text")
        Me.europaweather.Visible = False
        '
        'europaplanet
        '
        Me.europaplanet.BackColor = System.Drawing.Color.Transparent
        Me.europaplanet.BackgroundImage = My.Resources.Resources.europa
        Me.europaplanet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.europaplanet.ErrorImage = Nothing
        Me.europaplanet.Location = New System.Drawing.Point(55, 49)
        Me.europaplanet.Margin = New System.Windows.Forms.Padding(0)
        Me.europaplanet.Name = "europaplanet"
        Me.europaplanet.Size = New System.Drawing.Size(376, 263)
        Me.europaplanet.TabIndex = 44
        Me.europaplanet.TabStop = False
        Me.europaplanet.Visible = False
        '
        'ganymedeweather
        '
        Me.ganymedeweather.AutoSize = True
        Me.ganymedeweather.BackColor = System.Drawing.Color.Transparent
        Me.ganymedeweather.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ganymedeweather.Location = New System.Drawing.Point(59, 346)
        Me.ganymedeweather.Name = "ganymedeweather"
        Me.ganymedeweather.Size = New System.Drawing.Size(268, 104)
        Me.ganymedeweather.TabIndex = 45
        Me.ganymedeweather.Text = resources.GetString("ganymedeweather.Text")
        Me.ganymedeweather.Visible = False
        '
        'ganymedeplanet
        '
        Me.ganymedeplanet.BackColor = System.Drawing.Color.Transparent
        Me.ganymedeplanet.BackgroundImage = My.Resources.Resources.ganymede
        Me.ganymedeplanet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ganymedeplanet.ErrorImage = Nothing
        Me.ganymedeplanet.Location = New System.Drawing.Point(55, 49)
        Me.ganymedeplanet.Margin = New System.Windows.Forms.Padding(0)
        Me.ganymedeplanet.Name = "ganymedeplanet"
        Me.ganymedeplanet.Size = New System.Drawing.Size(376, 263)
        Me.ganymedeplanet.TabIndex = 46
        Me.ganymedeplanet.TabStop = False
        Me.ganymedeplanet.Visible = False
        '
        'titanplanet
        '
        Me.titanplanet.BackColor = System.Drawing.Color.Transparent
        Me.titanplanet.BackgroundImage = My.Resources.Resources.titan
        Me.titanplanet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.titanplanet.ErrorImage = Nothing
        Me.titanplanet.Location = New System.Drawing.Point(55, 49)
        Me.titanplanet.Margin = New System.Windows.Forms.Padding(0)
        Me.titanplanet.Name = "titanplanet"
        Me.titanplanet.Size = New System.Drawing.Size(376, 263)
        Me.titanplanet.TabIndex = 47
        Me.titanplanet.TabStop = False
        '
        'titanweather
        '
        Me.titanweather.AutoSize = True
        Me.titanweather.BackColor = System.Drawing.Color.Transparent
        Me.titanweather.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titanweather.Location = New System.Drawing.Point(59, 346)
        Me.titanweather.Name = "titanweather"
        Me.titanweather.Size = New System.Drawing.Size(367, 120)
        Me.titanweather.TabIndex = 48
        Me.titanweather.Text = resources.GetString("titanweather.Text")
        '
        'dragonmtext
        '
        Me.dragonmtext.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dragonmtext.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dragonmtext.ForeColor = System.Drawing.Color.Red
        Me.dragonmtext.Location = New System.Drawing.Point(489, 64)
        Me.dragonmtext.Name = "dragonmtext"
        Me.dragonmtext.ReadOnly = True
        Me.dragonmtext.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.dragonmtext.Size = New System.Drawing.Size(253, 427)
        Me.dragonmtext.TabIndex = 34
        Me.dragonmtext.Text = resources.GetString("dragonmtext.Text")
        '
        'dragonm8form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.missionscreendragon
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.DragonmBackBtn
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.titanweather)
        Me.Controls.Add(Me.titanplanet)
        Me.Controls.Add(Me.ganymedeplanet)
        Me.Controls.Add(Me.ganymedeweather)
        Me.Controls.Add(Me.europaplanet)
        Me.Controls.Add(Me.europaweather)
        Me.Controls.Add(Me.ioweather)
        Me.Controls.Add(Me.ioplanet)
        Me.Controls.Add(Me.venusweather)
        Me.Controls.Add(Me.venusplanet)
        Me.Controls.Add(Me.marsweather)
        Me.Controls.Add(Me.marsplanet)
        Me.Controls.Add(Me.scrollblocker)
        Me.Controls.Add(Me.dragonmtext)
        Me.Controls.Add(Me.DragonmNextBtn)
        Me.Controls.Add(Me.DragonmBackBtn)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "dragonm8form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "The People's Dragon Missions"
        Me.TopMost = True
        CType(Me.scrollblocker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marsplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.venusplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ioplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.europaplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ganymedeplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.titanplanet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents DragonmBackBtn As System.Windows.Forms.Button
    Private WithEvents DragonmNextBtn As System.Windows.Forms.Button
    Friend WithEvents dragonmtext As OmegaSquadronLauncher.TransparentRichTextBox
    Friend WithEvents scrollblocker As System.Windows.Forms.PictureBox
    Friend WithEvents marsplanet As System.Windows.Forms.PictureBox
    Friend WithEvents marsweather As System.Windows.Forms.Label
    Friend WithEvents venusplanet As System.Windows.Forms.PictureBox
    Friend WithEvents venusweather As System.Windows.Forms.Label
    Friend WithEvents ioplanet As System.Windows.Forms.PictureBox
    Friend WithEvents ioweather As System.Windows.Forms.Label
    Friend WithEvents europaweather As System.Windows.Forms.Label
    Friend WithEvents europaplanet As System.Windows.Forms.PictureBox
    Friend WithEvents ganymedeweather As System.Windows.Forms.Label
    Friend WithEvents ganymedeplanet As System.Windows.Forms.PictureBox
    Friend WithEvents titanplanet As System.Windows.Forms.PictureBox
    Friend WithEvents titanweather As System.Windows.Forms.Label
End Class
