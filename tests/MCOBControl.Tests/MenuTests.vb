
''' <summary>The menu, the settings form and the message dialog.</summary>
Public Class MenuTests

    ''' <summary>
    ''' These tests drive the program's default form instances on the UI thread that Ui.Run
    ''' provides, and each test starts from settings reset by the DefaultSettings attribute. They
    ''' check four things: a mouse-up on the settings picture shows the menu, each menu button opens
    ''' its window and hides the menu, closing the settings form saves the settings and restarts
    ''' polling, and the message dialog shows Cancel only for type 3. Forms are closed and
    ''' UpdateTimer1 is stopped at the end of each test so later tests start clean.
    ''' </summary>
    <Fact>
    Public Sub SettingsPictureMouseUpOpensMenu()
        Ui.Run(Sub()
                   Dim Picture As PictureBox = MyProject.Forms.ProgramMain.SettingsPictureBox1
                   ' Calls the protected OnMouseUp by reflection, standing in for a left click at
                   ' point 5,5.
                   Raise(Picture, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Assert.True(MyProject.Forms.MainMenu.Visible)
                   MyProject.Forms.MainMenu.Close()
               End Sub)
    End Sub

    ''' <summary>Clicks the menu entry and tells whether its window is then shown and the menu hidden.</summary>
    Private Function Opens(ByVal Entry As Func(Of MCOBControl.MainMenu, Button), ByVal Window As Func(Of Form)) As Boolean
        Dim Menu As MCOBControl.MainMenu = MyProject.Forms.MainMenu
        Menu.Show()
        Entry(Menu).PerformClick()
        ' Reads both Visible flags before anything is closed, because closing the window would
        ' hide it.
        Dim Shown As Boolean = Window().Visible And Not Menu.Visible
        Window().Close()
        Menu.Close()
        ' Closing a window may rearm the poll timer, so it is stopped here to keep polling out of
        ' later tests.
        MyProject.Forms.ProgramMain.UpdateTimer1.Stop()
        Return Shown
    End Function

    <Fact>
    Public Sub MenuOpensSettings()
        Ui.Run(Sub() Assert.True(Opens(Function(M) M.MainSettingsButton, Function() MyProject.Forms.MainSettings)))
    End Sub

    <Fact>
    Public Sub MenuOpensDeviceControl()
        Ui.Run(Sub() Assert.True(Opens(Function(M) M.DeviceControlButton, Function() MyProject.Forms.DeviceControlDialog)))
    End Sub

    <Fact>
    Public Sub MenuOpensDataTables()
        Ui.Run(Sub() Assert.True(Opens(Function(M) M.TabedDatamainButton, Function() MyProject.Forms.TabedDatamain)))
    End Sub

    <Fact>
    Public Sub ClosingSettingsSavesThemAndRearmsPoll()
        Ui.Run(Sub()
                   Dim Timer As System.Windows.Forms.Timer = MyProject.Forms.ProgramMain.UpdateTimer1
                   Timer.Stop()
                   ' With 2 here, the test expects UpdateTime of 120000, which is 60000 per unit.
                   MySettings.Default.C1UpDateTime = 2
                   ' Classic1Name as a setting never saved before, which Mono would save empty.
                   MySettings.Default.PropertyValues.Remove("Classic1Name")
                   MySettings.Default.PropertyValues.Add(New System.Configuration.SettingsPropertyValue(MySettings.Default.Properties("Classic1Name")))
                   MyProject.Forms.MainSettings.Show()
                   ' The IP changes after Show and before Close, so only the save done on Close
                   ' can write it; the Reload below proves it did.
                   MySettings.Default.Classic1IP = "localhost"
                   MyProject.Forms.MainSettings.Close()
                   Assert.True(Timer.Enabled)
                   Assert.Equal(5000, Timer.Interval)
                   Assert.Equal(120000, UpdateTime)
                   Timer.Stop()
                   MySettings.Default.Reload()
                   Assert.Equal("localhost", MySettings.Default.Classic1IP)
                   Assert.Equal("Classic 1", MySettings.Default.Classic1Name)
               End Sub)
    End Sub

    <Fact>
    Public Sub DialogOffersCancelOnlyForType3()
        Ui.Run(Sub()
                   Dim Offered As New List(Of Boolean)
                   ' Ui's timer calls this hook with each open modal dialog before it answers it
                   ' with DialogAnswer, which ends ShowDialog.
                   Ui.OnDialog = Sub(F) Offered.Add(CType(F, MCOBControl.MyDialogBoxForm).Cancel_Button.Visible)
                   For Each Type As Integer In {1, 3}
                       MyProject.Forms.MyDialogBoxForm.MyDialogBoxType = Type
                       MyProject.Forms.MyDialogBoxForm.ShowDialog()
                   Next
                   ' Clears the hook so later tests' dialogs are not recorded.
                   Ui.OnDialog = Nothing
                   Assert.Equal({False, True}, Offered)
               End Sub)
    End Sub

End Class
