''' <summary>
''' Edits the program's settings in a property grid. Closing saves them and re-arms the main
''' window's poll, which stops while this form is visible.
''' </summary>
Public Class MainSettings

    Private Sub MainSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SettingsPropertyGrid.SelectedObject = My.Settings
    End Sub

    Private Sub MainSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
        ' C1UpDateTime is in minutes and UpdateTime is in milliseconds. The first poll comes
        ' 5000 ms after closing; each later one UpdateTime after the last.
        UpdateTime = CUInt(My.Settings.C1UpDateTime * 60000)
        ProgramMain.UpdateTimer1.Interval = 5000
        ProgramMain.UpdateTimer1.Enabled = True
        ProgramMain.UpdateTimer1.Start()
    End Sub

End Class
