''' <summary>The hub side of the data tables window (TabedDatamain).</summary>
Public Class AxsTablesTests

    ''' <summary>Clicks the write button of a block grid's row.</summary>
    Private Shared Sub ClickWrite(ByVal Grid As DataGridView, ByVal Row As Integer)
        ' Column 3 holds each row's write button, and Row counts from 0. Row 10 is therefore field
        ' 11.
        Raise(Grid, "OnCellContentClick", New DataGridViewCellEventArgs(3, Row))
    End Sub

    <Fact>
    Public Sub BlockButtonsFillTheTabsAndOnlyWritableFieldsAreWritten()
        Dim S As New DeviceStandIn.AxsStandIn(0, "fx") : S.Start()
        ' The tables window connects through its own AXS address settings, not the main window's
        ' OutbackAXSIPT and OutbackAXSPort.
        MySettings.Default.AxsSettingsIPAddress = "127.0.0.1"
        MySettings.Default.AxsSettingsPort = S.Port
        Try
            Ui.Run(Sub()
                       Dim T As TabedDatamain = MyProject.Forms.TabedDatamain
                       T.Show()
                       T.MainTabControl1.SelectedTab = T.OutbackMainTabPage2
                       T.ButtonGetAxsBlockInfo.PerformClick()
                       Assert.Equal(4, T.DevBlockTableDataGridView.Rows.Count)
                       T.ButtonUpdateAllAxsfields.PerformClick()
                       ' The field counts of the four blocks. Block 4 has 70 fields, the last
                       ' being the control field the auto rules write.
                       Assert.Equal({7, 50, 24, 70}, {T.Block1DataGridView.Rows.Count, T.Block2DataGridView.Rows.Count, T.Block3DataGridView.Rows.Count, T.Block4DataGridView.Rows.Count})
                       ClickWrite(T.Block4DataGridView, 10)
                       ' Field 11 of block 4 is refused with a message, and no dialog opens.
                       Assert.Equal("Not Writable Error, Field 11", Ui.Messages.Last())
                       ClickWrite(T.Block4DataGridView, 66)
                       ' Row 66 is field 67, which is writable, so the write dialog opens and is
                       ' shown.
                       Dim W As WriteDataAXSDialog = MyProject.Forms.WriteDataAXSDialog
                       Assert.True(W.Visible)
                       W.NewValueTextBox.Text = "2"
                       W.OK_Button.PerformClick()
                       ' aryBlockDatafields(3) is block 4. Offset 66 from its start is field 67,
                       ' the row the button was clicked on.
                       Assert.Equal(2, CInt(S.Reg(aryBlockDatafields(3).StartAddress + 66)))
                       ' After the write, column 6 of the same row holds the new raw value.
                       Assert.Equal("2", CStr(T.Block4DataGridView.Rows(66).Cells(6).Value))
                       T.Close()
                       ' Closing the tables window restarts the main poll (ClassicTablesTests
                       ' checks this), so it is stopped again.
                       MyProject.Forms.ProgramMain.UpdateTimer1.Stop()
                   End Sub)
        Finally
            MCOBControl.AXS_Disconnect()
            S.Stop()
        End Try
    End Sub

    ''' <summary>The AXS tab reads its own hub, though the main window's connection is open.</summary>
    <Fact>
    Public Sub TablesReadTheirOwnHubAndTheMainWindowItsOwnAfterClosing()
        ' There are two hubs. The main window reads the fx one and the tables window reads the
        ' split one, so any mix-up shows in the readings.
        Dim Fx As New DeviceStandIn.AxsStandIn(0, "fx"), Split As New DeviceStandIn.AxsStandIn(0, "split")
        Fx.Start() : Split.Start()
        MySettings.Default.OutbackAXSIPT = "127.0.0.1" : MySettings.Default.OutbackAXSPort = Fx.Port
        MySettings.Default.AddOutbackAXSCheckBox = True : MySettings.Default.AddOutbackAXSFXCheck = True
        MySettings.Default.AxsSettingsIPAddress = "127.0.0.1" : MySettings.Default.AxsSettingsPort = Split.Port
        Try
            Ui.Run(Sub()
                       Dim Main As ProgramMain = MyProject.Forms.ProgramMain
                       Main.Show()
                       Main.UpdateTimer1.Stop()
                       ' The main window opens its hub connection first. The tables window then
                       ' connects while that connection is open.
                       Main.GetAXSData()
                       Dim T As TabedDatamain = MyProject.Forms.TabedDatamain
                       T.Show()
                       T.MainTabControl1.SelectedTab = T.OutbackMainTabPage2
                       T.ButtonGetAxsBlockInfo.PerformClick()
                       Assert.Equal("Split Phase Inverter", CStr(T.DevBlockTableDataGridView.Rows(2).Cells(2).Value))
                       T.Close()
                       Main.GetAXSData()
                       Assert.Equal("26.2 V", Main.ObBatVData.Text)
                       Main.Close()
                   End Sub)
        Finally
            MCOBControl.AXS_Disconnect()
            Fx.Stop() : Split.Stop()
        End Try
    End Sub

End Class
