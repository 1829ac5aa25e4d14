''' <summary>
''' Edits the address and port the data tables window reads the Classic fields from
''' (ClassicTabIP, ClassicTabPort), or the pair of settings IpSetting and PortSetting name;
''' OK saves them.
''' </summary>
Public Class ClassicTabIpSettings
    Inherits System.Windows.Forms.Form
    Public IpSetting As String = "ClassicTabIP"
    Public PortSetting As String = "ClassicTabPort"

    Private Sub ClassicTabIpSettings_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            IpTextBox.Text = My.Settings(IpSetting)
            PortNumericUpDown.Value = My.Settings(PortSetting)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings(IpSetting) = IpTextBox.Text
        My.Settings(PortSetting) = CInt(PortNumericUpDown.Value)
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
