<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WriteDataAXSDialog
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FieldLabel = New System.Windows.Forms.Label()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.NewValueLabel = New System.Windows.Forms.Label()
        Me.NewValueTextBox = New System.Windows.Forms.TextBox()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'FieldLabel
        '
        Me.FieldLabel.Location = New System.Drawing.Point(12, 12)
        Me.FieldLabel.Name = "FieldLabel"
        Me.FieldLabel.Size = New System.Drawing.Size(360, 20)
        '
        'ValueLabel
        '
        Me.ValueLabel.Location = New System.Drawing.Point(12, 36)
        Me.ValueLabel.Name = "ValueLabel"
        Me.ValueLabel.Size = New System.Drawing.Size(360, 20)
        '
        'NewValueLabel
        '
        Me.NewValueLabel.Location = New System.Drawing.Point(12, 63)
        Me.NewValueLabel.Name = "NewValueLabel"
        Me.NewValueLabel.Size = New System.Drawing.Size(100, 20)
        Me.NewValueLabel.Text = "New Value"
        '
        'NewValueTextBox
        '
        Me.NewValueTextBox.Location = New System.Drawing.Point(118, 60)
        Me.NewValueTextBox.Name = "NewValueTextBox"
        Me.NewValueTextBox.Size = New System.Drawing.Size(120, 20)
        '
        'StatusLabel
        '
        Me.StatusLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.StatusLabel.Location = New System.Drawing.Point(12, 88)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(360, 45)
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(216, 140)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.Text = "Write"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(297, 140)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.Text = "Cancel"
        '
        'WriteDataAXSDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(384, 175)
        Me.Controls.Add(Me.FieldLabel)
        Me.Controls.Add(Me.ValueLabel)
        Me.Controls.Add(Me.NewValueLabel)
        Me.Controls.Add(Me.NewValueTextBox)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "WriteDataAXSDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Write AXS Field"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents FieldLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents NewValueLabel As System.Windows.Forms.Label
    Friend WithEvents NewValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
