Partial Public Class DeviceControlDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' OK keeps the auto control settings bound to the dialog's controls and closes it.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel drops the changes made to the bound auto control settings and closes the dialog.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        My.Settings.Reload()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the settings kept, turns the auto control minutes into the milliseconds the timers
    ''' use, as main_Load does, and re-arms the main poll, which stops while this dialog is visible.
    ''' </summary>
    Private Sub DeviceControlDialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
        AutoCharge_Time = My.Settings.AutoChargeTime * 60000
        UseAC_UpdateTime = My.Settings.AutoAcUseYesDelay * 60000
        NotUseAC_UpdateTime = My.Settings.AutoAcUseNoDelay * 60000
        ProgramMain.UpdateTimer1.Interval = 5000
        ProgramMain.UpdateTimer1.Enabled = True
        ProgramMain.UpdateTimer1.Start()
    End Sub

End Class
