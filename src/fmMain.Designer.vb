<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WallpaperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbComputer As System.Windows.Forms.Label
    Friend WithEvents tbComputer As System.Windows.Forms.TextBox
    Friend WithEvents btSnoop As System.Windows.Forms.Button
    Friend WithEvents cbDetails As System.Windows.Forms.CheckBox
    Friend WithEvents tbReport As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WallpaperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lbComputer = New System.Windows.Forms.Label
        Me.tbComputer = New System.Windows.Forms.TextBox
        Me.btSnoop = New System.Windows.Forms.Button
        Me.cbDetails = New System.Windows.Forms.CheckBox
        Me.tbReport = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(624, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WallpaperToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'WallpaperToolStripMenuItem
        '
        Me.WallpaperToolStripMenuItem.Name = "WallpaperToolStripMenuItem"
        Me.WallpaperToolStripMenuItem.Text = "&Wallpaper"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Text = "&Settings..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'lbComputer
        '
        Me.lbComputer.Location = New System.Drawing.Point(12, 35)
        Me.lbComputer.Name = "lbComputer"
        Me.lbComputer.Size = New System.Drawing.Size(64, 20)
        Me.lbComputer.TabIndex = 1
        Me.lbComputer.Text = "Computer:"
        '
        'tbComputer
        '
        Me.tbComputer.Location = New System.Drawing.Point(80, 32)
        Me.tbComputer.Name = "tbComputer"
        Me.tbComputer.Size = New System.Drawing.Size(200, 20)
        Me.tbComputer.TabIndex = 2
        '
        'btSnoop
        '
        Me.btSnoop.Location = New System.Drawing.Point(290, 30)
        Me.btSnoop.Name = "btSnoop"
        Me.btSnoop.Size = New System.Drawing.Size(75, 24)
        Me.btSnoop.TabIndex = 3
        Me.btSnoop.Text = "Snoop"
        '
        'cbDetails
        '
        Me.cbDetails.Location = New System.Drawing.Point(380, 32)
        Me.cbDetails.Name = "cbDetails"
        Me.cbDetails.Size = New System.Drawing.Size(80, 20)
        Me.cbDetails.TabIndex = 4
        Me.cbDetails.Text = "Details"
        '
        'tbReport
        '
        Me.tbReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbReport.Location = New System.Drawing.Point(12, 64)
        Me.tbReport.Multiline = True
        Me.tbReport.Name = "tbReport"
        Me.tbReport.ReadOnly = True
        Me.tbReport.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbReport.Size = New System.Drawing.Size(600, 400)
        Me.tbReport.TabIndex = 5
        Me.tbReport.WordWrap = False
        '
        'fmMain
        '
        Me.AcceptButton = Me.btSnoop
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(624, 476)
        Me.Controls.Add(Me.tbReport)
        Me.Controls.Add(Me.cbDetails)
        Me.Controls.Add(Me.btSnoop)
        Me.Controls.Add(Me.tbComputer)
        Me.Controls.Add(Me.lbComputer)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOSOS"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
