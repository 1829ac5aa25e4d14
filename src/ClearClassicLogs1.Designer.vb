<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClearClassicLogs1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SelectLogGroupBox = New System.Windows.Forms.GroupBox()
        Me.DailyLogsRadio = New System.Windows.Forms.RadioButton()
        Me.LifetimeRadio = New System.Windows.Forms.RadioButton()
        Me.ClearLogsButton = New System.Windows.Forms.Button()
        Me.ResultLabel = New System.Windows.Forms.Label()
        Me.SelectLogGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'SelectLogGroupBox
        '
        Me.SelectLogGroupBox.Controls.Add(Me.DailyLogsRadio)
        Me.SelectLogGroupBox.Controls.Add(Me.LifetimeRadio)
        Me.SelectLogGroupBox.Location = New System.Drawing.Point(12, 12)
        Me.SelectLogGroupBox.Name = "SelectLogGroupBox"
        Me.SelectLogGroupBox.Size = New System.Drawing.Size(300, 75)
        Me.SelectLogGroupBox.Text = "Click to Select Log to Clear"
        '
        'DailyLogsRadio
        '
        Me.DailyLogsRadio.Checked = True
        Me.DailyLogsRadio.Location = New System.Drawing.Point(10, 20)
        Me.DailyLogsRadio.Name = "DailyLogsRadio"
        Me.DailyLogsRadio.Size = New System.Drawing.Size(280, 20)
        Me.DailyLogsRadio.Text = "1  Daily Logs (Energy And Amp Hours Today)"
        '
        'LifetimeRadio
        '
        Me.LifetimeRadio.Location = New System.Drawing.Point(10, 45)
        Me.LifetimeRadio.Name = "LifetimeRadio"
        Me.LifetimeRadio.Size = New System.Drawing.Size(280, 20)
        Me.LifetimeRadio.Text = "2  Lifetime Totals"
        '
        'ClearLogsButton
        '
        Me.ClearLogsButton.Location = New System.Drawing.Point(12, 95)
        Me.ClearLogsButton.Name = "ClearLogsButton"
        Me.ClearLogsButton.Size = New System.Drawing.Size(120, 23)
        Me.ClearLogsButton.Text = "Clear Logs 4354"
        '
        'ResultLabel
        '
        Me.ResultLabel.Location = New System.Drawing.Point(12, 125)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(300, 45)
        '
        'ClearClassicLogs1
        '
        Me.ClientSize = New System.Drawing.Size(324, 180)
        Me.Controls.Add(Me.SelectLogGroupBox)
        Me.Controls.Add(Me.ClearLogsButton)
        Me.Controls.Add(Me.ResultLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ClearClassicLogs1"
        Me.Text = "Clear Logs"
        Me.SelectLogGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents SelectLogGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DailyLogsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LifetimeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ClearLogsButton As System.Windows.Forms.Button
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
End Class
