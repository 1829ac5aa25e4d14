<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClassicTabIpSettings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.IpLabel = New System.Windows.Forms.Label()
        Me.IpTextBox = New System.Windows.Forms.TextBox()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.PortNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        CType(Me.PortNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IpLabel
        '
        Me.IpLabel.Location = New System.Drawing.Point(12, 15)
        Me.IpLabel.Name = "IpLabel"
        Me.IpLabel.Size = New System.Drawing.Size(120, 20)
        Me.IpLabel.Text = "Classic IP Or Name"
        '
        'IpTextBox
        '
        Me.IpTextBox.Location = New System.Drawing.Point(140, 12)
        Me.IpTextBox.Name = "IpTextBox"
        Me.IpTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'PortLabel
        '
        Me.PortLabel.Location = New System.Drawing.Point(12, 45)
        Me.PortLabel.Name = "PortLabel"
        Me.PortLabel.Size = New System.Drawing.Size(120, 20)
        Me.PortLabel.Text = "Port"
        '
        'PortNumericUpDown
        '
        Me.PortNumericUpDown.Location = New System.Drawing.Point(140, 42)
        Me.PortNumericUpDown.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.PortNumericUpDown.Name = "PortNumericUpDown"
        Me.PortNumericUpDown.Size = New System.Drawing.Size(80, 20)
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(134, 80)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(215, 80)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.Text = "Cancel"
        '
        'ClassicTabIpSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(304, 115)
        Me.Controls.Add(Me.IpLabel)
        Me.Controls.Add(Me.IpTextBox)
        Me.Controls.Add(Me.PortLabel)
        Me.Controls.Add(Me.PortNumericUpDown)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ClassicTabIpSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Classic Data Tables Address"
        CType(Me.PortNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents IpLabel As System.Windows.Forms.Label
    Friend WithEvents IpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents PortNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
