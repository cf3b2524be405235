<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class omegam05form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(omegam05form))
        Me.OmegamBackBtn = New System.Windows.Forms.Button()
        Me.OmegamNextBtn = New System.Windows.Forms.Button()
        Me.moonplanet = New System.Windows.Forms.PictureBox()
        Me.scrollblocker = New System.Windows.Forms.PictureBox()
        Me.moonweather = New System.Windows.Forms.Label()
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
        Me.enceladusplanet = New System.Windows.Forms.PictureBox()
        Me.enceladusweather = New System.Windows.Forms.Label()
        Me.omegamtext = New OmegaSquadronLauncher.TransparentRichTextBox()
        CType(Me.moonplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scrollblocker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marsplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.venusplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ioplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.europaplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ganymedeplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.titanplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.enceladusplanet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OmegamBackBtn
        '
        Me.OmegamBackBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OmegamBackBtn.BackColor = System.Drawing.Color.Transparent
        Me.OmegamBackBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OmegamBackBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OmegamBackBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.OmegamBackBtn.FlatAppearance.BorderSize = 0
        Me.OmegamBackBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.OmegamBackBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegamBackBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OmegamBackBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OmegamBackBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegamBackBtn.ImageKey = "(none)"
        Me.OmegamBackBtn.Location = New System.Drawing.Point(30, 0)
        Me.OmegamBackBtn.Name = "OmegamBackBtn"
        Me.OmegamBackBtn.Size = New System.Drawing.Size(158, 34)
        Me.OmegamBackBtn.TabIndex = 5
        Me.OmegamBackBtn.Text = "BACK"
        Me.OmegamBackBtn.UseVisualStyleBackColor = False
        '
        'OmegamNextBtn
        '
        Me.OmegamNextBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OmegamNextBtn.BackColor = System.Drawing.Color.Transparent
        Me.OmegamNextBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OmegamNextBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OmegamNextBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.OmegamNextBtn.FlatAppearance.BorderSize = 0
        Me.OmegamNextBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.OmegamNextBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegamNextBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OmegamNextBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OmegamNextBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegamNextBtn.ImageKey = "(none)"
        Me.OmegamNextBtn.Location = New System.Drawing.Point(597, 0)
        Me.OmegamNextBtn.Name = "OmegamNextBtn"
        Me.OmegamNextBtn.Size = New System.Drawing.Size(158, 34)
        Me.OmegamNextBtn.TabIndex = 31
        Me.OmegamNextBtn.Text = "LAUNCH"
        Me.OmegamNextBtn.UseVisualStyleBackColor = False
        '
        'moonplanet
        '
        Me.moonplanet.BackColor = System.Drawing.Color.Transparent
        Me.moonplanet.BackgroundImage = My.Resources.Resources.moon
        Me.moonplanet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.moonplanet.ErrorImage = Nothing
        Me.moonplanet.Location = New System.Drawing.Point(55, 49)
        Me.moonplanet.Margin = New System.Windows.Forms.Padding(0)
        Me.moonplanet.Name = "moonplanet"
        Me.moonplanet.Size = New System.Drawing.Size(376, 263)
        Me.moonplanet.TabIndex = 32
        Me.moonplanet.TabStop = False
        Me.moonplanet.Visible = False
        '
        'scrollblocker
        '
        Me.scrollblocker.BackColor = System.Drawing.Color.Transparent
        Me.scrollblocker.Location = New System.Drawing.Point(724, 64)
        Me.scrollblocker.Name = "scrollblocker"
        Me.scrollblocker.Size = New System.Drawing.Size(23, 427)
        Me.scrollblocker.TabIndex = 35
        Me.scrollblocker.TabStop = False
        '
        'moonweather
        '
        Me.moonweather.AutoSize = True
        Me.moonweather.BackColor = System.Drawing.Color.Transparent
        Me.moonweather.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moonweather.Location = New System.Drawing.Point(59, 346)
        Me.moonweather.Name = "moonweather"
        Me.moonweather.Size = New System.Drawing.Size(245, 104)
        Me.moonweather.TabIndex = 36
        Me.moonweather.Text = resources.GetString("moonweather.Text")
        Me.moonweather.Visible = False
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
        '
        'marsweather
        '
        Me.marsweather.AutoSize = True
        Me.marsweather.BackColor = System.Drawing.Color.Transparent
        Me.marsweather.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.marsweather.Location = New System.Drawing.Point(59, 346)
        Me.marsweather.Name = "marsweather"
        Me.marsweather.Size = New System.Drawing.Size(289, 112)
        Me.marsweather.TabIndex = 38
        Me.marsweather.Text = resources.GetString("marsweather.Text")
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
        Me.titanplanet.Visible = False
        '
        'titanweather
        '
        Me.titanweather.AutoSize = True
        Me.titanweather.BackColor = System.Drawing.Color.Transparent
        Me.titanweather.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.titanweather.Location = New System.Drawing.Point(59, 346)
        Me.titanweather.Name = "titanweather"
        Me.titanweather.Size = New System.Drawing.Size(279, 104)
        Me.titanweather.TabIndex = 48
        Me.titanweather.Text = resources.GetString("titanweather.Text")
        Me.titanweather.Visible = False
        '
        'enceladusplanet
        '
        Me.enceladusplanet.BackColor = System.Drawing.Color.Transparent
        Me.enceladusplanet.BackgroundImage = My.Resources.Resources.enceladus
        Me.enceladusplanet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.enceladusplanet.ErrorImage = Nothing
        Me.enceladusplanet.Location = New System.Drawing.Point(55, 49)
        Me.enceladusplanet.Margin = New System.Windows.Forms.Padding(0)
        Me.enceladusplanet.Name = "enceladusplanet"
        Me.enceladusplanet.Size = New System.Drawing.Size(376, 263)
        Me.enceladusplanet.TabIndex = 49
        Me.enceladusplanet.TabStop = False
        Me.enceladusplanet.Visible = False
        '
        'enceladusweather
        '
        Me.enceladusweather.AutoSize = True
        Me.enceladusweather.BackColor = System.Drawing.Color.Transparent
        Me.enceladusweather.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enceladusweather.Location = New System.Drawing.Point(59, 346)
        Me.enceladusweather.Name = "enceladusweather"
        Me.enceladusweather.Size = New System.Drawing.Size(264, 104)
        Me.enceladusweather.TabIndex = 50
        Me.enceladusweather.Text = resources.GetString("enceladusweather.Text")
        Me.enceladusweather.Visible = False
        '
        'omegamtext
        '
        Me.omegamtext.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.omegamtext.Font = New System.Drawing.Font("Corbel", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.omegamtext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.omegamtext.Location = New System.Drawing.Point(489, 64)
        Me.omegamtext.Name = "omegamtext"
        Me.omegamtext.ReadOnly = True
        Me.omegamtext.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.omegamtext.Size = New System.Drawing.Size(253, 427)
        Me.omegamtext.TabIndex = 34
        Me.omegamtext.Text = resources.GetString("omegamtext.Text")
        '
        'omegam05form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.missionscreenomega
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.enceladusweather)
        Me.Controls.Add(Me.enceladusplanet)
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
        Me.Controls.Add(Me.moonweather)
        Me.Controls.Add(Me.scrollblocker)
        Me.Controls.Add(Me.omegamtext)
        Me.Controls.Add(Me.moonplanet)
        Me.Controls.Add(Me.OmegamNextBtn)
        Me.Controls.Add(Me.OmegamBackBtn)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Corbel", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "omegam05form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Omega Squadron Missions"
        Me.TopMost = True
        CType(Me.moonplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scrollblocker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.marsplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.venusplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ioplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.europaplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ganymedeplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.titanplanet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.enceladusplanet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents OmegamBackBtn As System.Windows.Forms.Button
    Private WithEvents OmegamNextBtn As System.Windows.Forms.Button
    Friend WithEvents moonplanet As System.Windows.Forms.PictureBox
    Friend WithEvents omegamtext As TransparentRichTextBox
    Friend WithEvents scrollblocker As System.Windows.Forms.PictureBox
    Friend WithEvents moonweather As System.Windows.Forms.Label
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
    Friend WithEvents enceladusplanet As System.Windows.Forms.PictureBox
    Friend WithEvents enceladusweather As System.Windows.Forms.Label
End Class
