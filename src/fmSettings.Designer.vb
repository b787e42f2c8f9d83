<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmSettings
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

    Friend WithEvents lbSettings As System.Windows.Forms.ListBox
    Friend WithEvents tbValue As System.Windows.Forms.TextBox
    Friend WithEvents btOpen As System.Windows.Forms.Button
    Friend WithEvents btSave As System.Windows.Forms.Button
    Friend WithEvents lbStatus As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbSettings = New System.Windows.Forms.ListBox
        Me.tbValue = New System.Windows.Forms.TextBox
        Me.btOpen = New System.Windows.Forms.Button
        Me.btSave = New System.Windows.Forms.Button
        Me.lbStatus = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'lbSettings
        '
        Me.lbSettings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbSettings.IntegralHeight = False
        Me.lbSettings.Location = New System.Drawing.Point(12, 12)
        Me.lbSettings.Name = "lbSettings"
        Me.lbSettings.Size = New System.Drawing.Size(180, 320)
        Me.lbSettings.Sorted = True
        Me.lbSettings.TabIndex = 0
        '
        'tbValue
        '
        Me.tbValue.AcceptsReturn = True
        Me.tbValue.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbValue.Location = New System.Drawing.Point(200, 12)
        Me.tbValue.Multiline = True
        Me.tbValue.Name = "tbValue"
        Me.tbValue.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbValue.Size = New System.Drawing.Size(360, 320)
        Me.tbValue.TabIndex = 1
        Me.tbValue.WordWrap = False
        '
        'btOpen
        '
        Me.btOpen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btOpen.Location = New System.Drawing.Point(404, 340)
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(75, 24)
        Me.btOpen.TabIndex = 2
        Me.btOpen.Text = "Open..."
        '
        'btSave
        '
        Me.btSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btSave.Location = New System.Drawing.Point(485, 340)
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(75, 24)
        Me.btSave.TabIndex = 3
        Me.btSave.Text = "Save"
        '
        'lbStatus
        '
        Me.lbStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbStatus.Location = New System.Drawing.Point(12, 340)
        Me.lbStatus.Name = "lbStatus"
        Me.lbStatus.Size = New System.Drawing.Size(386, 36)
        Me.lbStatus.TabIndex = 4
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Configuration files (*.config)|*.config|All files (*.*)|*.*"
        '
        'fmSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(572, 380)
        Me.Controls.Add(Me.lbStatus)
        Me.Controls.Add(Me.btSave)
        Me.Controls.Add(Me.btOpen)
        Me.Controls.Add(Me.tbValue)
        Me.Controls.Add(Me.lbSettings)
        Me.Name = "fmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
