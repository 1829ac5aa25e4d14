
''' <summary>The main window starts with the saved settings applied.</summary>
Public Class StartTests

    ''' <summary>
    ''' Checks that the main window's title is set and that the Classic 2 panel is visible exactly
    ''' when AddSecondClassic_Check is set, trying both values. The poll timer is stopped right
    ''' after each Show.
    ''' </summary>
    <Fact>
    Public Sub MainWindowShowsClassic2PanelOnlyWhenItIsEnabled()
        Ui.Run(Sub()
                   For Each Enabled As Boolean In {False, True}
                       MySettings.Default.AddSecondClassic_Check = Enabled
                       Dim Main As MCOBControl.ProgramMain = MyProject.Forms.ProgramMain
                       Main.Show()
                       Main.UpdateTimer1.Stop()
                       Assert.Equal("Classic / AXS Status Monitor", Main.Text)
                       Assert.Equal(Enabled, Main.Classic2GroupBox.Visible)
                       ' Closing disposes the form, so the next pass gets a fresh instance that
                       ' reads the new setting.
                       Main.Close()
                   Next
               End Sub)
    End Sub

End Class
