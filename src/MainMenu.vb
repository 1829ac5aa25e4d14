''' <summary>
''' The program's menu, shown by the main window's settings picture. Each entry hides the menu
''' and shows its window.
''' </summary>
Public Class MainMenu

    Private Sub MainSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainSettingsButton.Click
        Me.Hide()
        MainSettings.Show()
    End Sub

    Private Sub DeviceControlButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviceControlButton.Click
        Me.Hide()
        DeviceControlDialog.Show()
    End Sub

    Private Sub TabedDatamainButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabedDatamainButton.Click
        Me.Hide()
        TabedDatamain.Show()
    End Sub

    Private Sub HelpFormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpFormButton.Click
        Me.Hide()
        HelpForm.Show()
    End Sub

End Class
