<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SettingsGrid = New System.Windows.Forms.PropertyGrid()
        Me.SuspendLayout()
        '
        'SettingsGrid
        '
        Me.SettingsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SettingsGrid.Location = New System.Drawing.Point(0, 0)
        Me.SettingsGrid.Name = "SettingsGrid"
        Me.SettingsGrid.Size = New System.Drawing.Size(384, 361)
        Me.SettingsGrid.TabIndex = 0
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 361)
        Me.Controls.Add(Me.SettingsGrid)
        Me.Name = "MainForm"
        Me.Text = "Settings"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SettingsGrid As System.Windows.Forms.PropertyGrid
End Class
