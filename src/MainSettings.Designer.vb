<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SettingsPropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.SuspendLayout()
        '
        'SettingsPropertyGrid
        '
        Me.SettingsPropertyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SettingsPropertyGrid.Name = "SettingsPropertyGrid"
        Me.SettingsPropertyGrid.PropertySort = System.Windows.Forms.PropertySort.Alphabetical
        '
        'MainSettings
        '
        Me.ClientSize = New System.Drawing.Size(420, 560)
        Me.Controls.Add(Me.SettingsPropertyGrid)
        Me.Name = "MainSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents SettingsPropertyGrid As System.Windows.Forms.PropertyGrid
End Class
