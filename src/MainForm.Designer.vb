<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.menuheader = New System.Windows.Forms.PictureBox()
        Me.OmegaBtn = New System.Windows.Forms.Button()
        Me.DragonBtn = New System.Windows.Forms.Button()
        Me.CreditsBtn = New System.Windows.Forms.Button()
        CType(Me.menuheader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'menuheader
        '
        Me.menuheader.BackColor = System.Drawing.Color.Transparent
        Me.menuheader.BackgroundImage = Global.OmegaSquadronLauncher.My.Resources.Resources.omega3dbzfulltitle
        Me.menuheader.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.menuheader.Location = New System.Drawing.Point(215, 72)
        Me.menuheader.Name = "menuheader"
        Me.menuheader.Size = New System.Drawing.Size(350, 139)
        Me.menuheader.TabIndex = 0
        Me.menuheader.TabStop = False
        '
        'OmegaBtn
        '
        Me.OmegaBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.OmegaBtn.BackColor = System.Drawing.Color.Transparent
        Me.OmegaBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OmegaBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.OmegaBtn.FlatAppearance.BorderSize = 0
        Me.OmegaBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.OmegaBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegaBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OmegaBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OmegaBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OmegaBtn.Location = New System.Drawing.Point(292, 260)
        Me.OmegaBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.OmegaBtn.Name = "OmegaBtn"
        Me.OmegaBtn.Size = New System.Drawing.Size(200, 34)
        Me.OmegaBtn.TabIndex = 1
        Me.OmegaBtn.Text = "OMEGA SQUADRON"
        Me.OmegaBtn.UseVisualStyleBackColor = False
        '
        'DragonBtn
        '
        Me.DragonBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DragonBtn.BackColor = System.Drawing.Color.Transparent
        Me.DragonBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.DragonBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.DragonBtn.FlatAppearance.BorderSize = 0
        Me.DragonBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.DragonBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DragonBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DragonBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonBtn.Location = New System.Drawing.Point(292, 310)
        Me.DragonBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.DragonBtn.Name = "DragonBtn"
        Me.DragonBtn.Size = New System.Drawing.Size(200, 34)
        Me.DragonBtn.TabIndex = 2
        Me.DragonBtn.Text = "THE PEOPLE'S DRAGON"
        Me.DragonBtn.UseVisualStyleBackColor = False
        '
        'CreditsBtn
        '
        Me.CreditsBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CreditsBtn.BackColor = System.Drawing.Color.Transparent
        Me.CreditsBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.CreditsBtn.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.CreditsBtn.FlatAppearance.BorderSize = 0
        Me.CreditsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.CreditsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CreditsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreditsBtn.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditsBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CreditsBtn.Location = New System.Drawing.Point(292, 360)
        Me.CreditsBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.CreditsBtn.Name = "CreditsBtn"
        Me.CreditsBtn.Size = New System.Drawing.Size(200, 34)
        Me.CreditsBtn.TabIndex = 3
        Me.CreditsBtn.Text = "CREDITS"
        Me.CreditsBtn.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.CreditsBtn)
        Me.Controls.Add(Me.DragonBtn)
        Me.Controls.Add(Me.OmegaBtn)
        Me.Controls.Add(Me.menuheader)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Omega Squadron"
        Me.TopMost = True
        CType(Me.menuheader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents menuheader As System.Windows.Forms.PictureBox
    Private WithEvents OmegaBtn As System.Windows.Forms.Button
    Private WithEvents DragonBtn As System.Windows.Forms.Button
    Private WithEvents CreditsBtn As System.Windows.Forms.Button
End Class
