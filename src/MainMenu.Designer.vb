<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainSettingsButton = New System.Windows.Forms.Button()
        Me.DeviceControlButton = New System.Windows.Forms.Button()
        Me.TabedDatamainButton = New System.Windows.Forms.Button()
        Me.HelpFormButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'MainSettingsButton
        '
        Me.MainSettingsButton.Location = New System.Drawing.Point(12, 12)
        Me.MainSettingsButton.Name = "MainSettingsButton"
        Me.MainSettingsButton.Size = New System.Drawing.Size(160, 28)
        Me.MainSettingsButton.Text = "Settings"
        '
        'DeviceControlButton
        '
        Me.DeviceControlButton.Location = New System.Drawing.Point(12, 46)
        Me.DeviceControlButton.Name = "DeviceControlButton"
        Me.DeviceControlButton.Size = New System.Drawing.Size(160, 28)
        Me.DeviceControlButton.Text = "Device Control"
        '
        'TabedDatamainButton
        '
        Me.TabedDatamainButton.Location = New System.Drawing.Point(12, 80)
        Me.TabedDatamainButton.Name = "TabedDatamainButton"
        Me.TabedDatamainButton.Size = New System.Drawing.Size(160, 28)
        Me.TabedDatamainButton.Text = "Data Tables"
        '
        'HelpFormButton
        '
        Me.HelpFormButton.Location = New System.Drawing.Point(12, 114)
        Me.HelpFormButton.Name = "HelpFormButton"
        Me.HelpFormButton.Size = New System.Drawing.Size(160, 28)
        Me.HelpFormButton.Text = "Help"
        '
        'MainMenu
        '
        Me.ClientSize = New System.Drawing.Size(184, 154)
        Me.Controls.Add(Me.MainSettingsButton)
        Me.Controls.Add(Me.DeviceControlButton)
        Me.Controls.Add(Me.TabedDatamainButton)
        Me.Controls.Add(Me.HelpFormButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents MainSettingsButton As System.Windows.Forms.Button
    Friend WithEvents DeviceControlButton As System.Windows.Forms.Button
    Friend WithEvents TabedDatamainButton As System.Windows.Forms.Button
    Friend WithEvents HelpFormButton As System.Windows.Forms.Button
End Class
