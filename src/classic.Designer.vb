<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class classic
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(classic))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PesonlinedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ModdingwaycomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ButtonOpen = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBoxClassicPlayer = New System.Windows.Forms.ComboBox
        Me.ComboBoxClassicTeams = New System.Windows.Forms.ComboBox
        Me.LabelClassicPlayer = New System.Windows.Forms.Label
        Me.LabelClassicTeams = New System.Windows.Forms.Label
        Me.TextBoxPfad = New System.Windows.Forms.TextBox
        Me.TextBoxClassicTeams = New System.Windows.Forms.TextBox
        Me.TextBoxClassicPlayer = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.ReadmeToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(558, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.MenuToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Image = CType(resources.GetObject("CloseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(134, 38)
        Me.CloseToolStripMenuItem.Text = "Close ..."
        '
        'ReadmeToolStripMenuItem
        '
        Me.ReadmeToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadmeToolStripMenuItem.Name = "ReadmeToolStripMenuItem"
        Me.ReadmeToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.ReadmeToolStripMenuItem.Text = "Readme"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.PesonlinedeToolStripMenuItem, Me.ModdingwaycomToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.AboutToolStripMenuItem.Text = "About ..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(183, 6)
        '
        'PesonlinedeToolStripMenuItem
        '
        Me.PesonlinedeToolStripMenuItem.Image = CType(resources.GetObject("PesonlinedeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesonlinedeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PesonlinedeToolStripMenuItem.Name = "PesonlinedeToolStripMenuItem"
        Me.PesonlinedeToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.PesonlinedeToolStripMenuItem.Text = "pes-online.de"
        '
        'ModdingwaycomToolStripMenuItem
        '
        Me.ModdingwaycomToolStripMenuItem.Image = CType(resources.GetObject("ModdingwaycomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ModdingwaycomToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModdingwaycomToolStripMenuItem.Name = "ModdingwaycomToolStripMenuItem"
        Me.ModdingwaycomToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.ModdingwaycomToolStripMenuItem.Text = "moddingway.com"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 148)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(558, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(173, 17)
        Me.ToolStripStatusLabel1.Text = "Copyright © 2010 by LorroTo"
        '
        'ButtonOpen
        '
        Me.ButtonOpen.Location = New System.Drawing.Point(373, 22)
        Me.ButtonOpen.Name = "ButtonOpen"
        Me.ButtonOpen.Size = New System.Drawing.Size(146, 30)
        Me.ButtonOpen.TabIndex = 2
        Me.ButtonOpen.Text = "Open OPTION.bin  ..."
        Me.ButtonOpen.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(373, 58)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(146, 30)
        Me.ButtonSave.TabIndex = 3
        Me.ButtonSave.Text = "Save OPTION.bin  ..."
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBoxClassicPlayer)
        Me.GroupBox1.Controls.Add(Me.ComboBoxClassicTeams)
        Me.GroupBox1.Controls.Add(Me.LabelClassicPlayer)
        Me.GroupBox1.Controls.Add(Me.LabelClassicTeams)
        Me.GroupBox1.Controls.Add(Me.ButtonSave)
        Me.GroupBox1.Controls.Add(Me.ButtonOpen)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(537, 105)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'ComboBoxClassicPlayer
        '
        Me.ComboBoxClassicPlayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxClassicPlayer.FormattingEnabled = True
        Me.ComboBoxClassicPlayer.Items.AddRange(New Object() {"Unlock - YES", "Unlock - NO"})
        Me.ComboBoxClassicPlayer.Location = New System.Drawing.Point(126, 58)
        Me.ComboBoxClassicPlayer.Name = "ComboBoxClassicPlayer"
        Me.ComboBoxClassicPlayer.Size = New System.Drawing.Size(162, 21)
        Me.ComboBoxClassicPlayer.TabIndex = 7
        '
        'ComboBoxClassicTeams
        '
        Me.ComboBoxClassicTeams.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxClassicTeams.FormattingEnabled = True
        Me.ComboBoxClassicTeams.Items.AddRange(New Object() {"Unlock - YES", "Unlock - NO"})
        Me.ComboBoxClassicTeams.Location = New System.Drawing.Point(126, 28)
        Me.ComboBoxClassicTeams.Name = "ComboBoxClassicTeams"
        Me.ComboBoxClassicTeams.Size = New System.Drawing.Size(162, 21)
        Me.ComboBoxClassicTeams.TabIndex = 6
        '
        'LabelClassicPlayer
        '
        Me.LabelClassicPlayer.AutoSize = True
        Me.LabelClassicPlayer.Location = New System.Drawing.Point(21, 61)
        Me.LabelClassicPlayer.Name = "LabelClassicPlayer"
        Me.LabelClassicPlayer.Size = New System.Drawing.Size(72, 13)
        Me.LabelClassicPlayer.TabIndex = 5
        Me.LabelClassicPlayer.Text = "Classic Player"
        '
        'LabelClassicTeams
        '
        Me.LabelClassicTeams.AutoSize = True
        Me.LabelClassicTeams.Location = New System.Drawing.Point(21, 31)
        Me.LabelClassicTeams.Name = "LabelClassicTeams"
        Me.LabelClassicTeams.Size = New System.Drawing.Size(73, 13)
        Me.LabelClassicTeams.TabIndex = 4
        Me.LabelClassicTeams.Text = "Classic Teams"
        '
        'TextBoxPfad
        '
        Me.TextBoxPfad.Location = New System.Drawing.Point(692, 52)
        Me.TextBoxPfad.Name = "TextBoxPfad"
        Me.TextBoxPfad.Size = New System.Drawing.Size(43, 21)
        Me.TextBoxPfad.TabIndex = 5
        '
        'TextBoxClassicTeams
        '
        Me.TextBoxClassicTeams.Location = New System.Drawing.Point(692, 79)
        Me.TextBoxClassicTeams.Name = "TextBoxClassicTeams"
        Me.TextBoxClassicTeams.Size = New System.Drawing.Size(43, 21)
        Me.TextBoxClassicTeams.TabIndex = 6
        '
        'TextBoxClassicPlayer
        '
        Me.TextBoxClassicPlayer.Location = New System.Drawing.Point(692, 106)
        Me.TextBoxClassicPlayer.Name = "TextBoxClassicPlayer"
        Me.TextBoxClassicPlayer.Size = New System.Drawing.Size(43, 21)
        Me.TextBoxClassicPlayer.TabIndex = 7
        '
        'classic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 170)
        Me.Controls.Add(Me.TextBoxClassicPlayer)
        Me.Controls.Add(Me.TextBoxClassicTeams)
        Me.Controls.Add(Me.TextBoxPfad)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "classic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PES 2010 - Classic´s"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadmeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PesonlinedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModdingwaycomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonOpen As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxClassicPlayer As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxClassicTeams As System.Windows.Forms.ComboBox
    Friend WithEvents LabelClassicPlayer As System.Windows.Forms.Label
    Friend WithEvents LabelClassicTeams As System.Windows.Forms.Label
    Friend WithEvents TextBoxPfad As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxClassicTeams As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxClassicPlayer As System.Windows.Forms.TextBox
End Class
