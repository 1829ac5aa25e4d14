''' <summary>
''' Edits the address and port the data tables window reads the Classic fields from
''' (ClassicTabIP, ClassicTabPort); OK saves them.
''' </summary>
Public Class ClassicTabIpSettings
    Inherits System.Windows.Forms.Form

    Private Sub ClassicTabIpSettings_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            IpTextBox.Text = My.Settings.ClassicTabIP
            PortNumericUpDown.Value = My.Settings.ClassicTabPort
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.ClassicTabIP = IpTextBox.Text
        My.Settings.ClassicTabPort = PortNumericUpDown.Value
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
