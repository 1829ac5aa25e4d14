''' <summary>The main window reads the inverter hub and shows the Outback panel.</summary>
Public Class AxsTests

    ''' <summary>
    ''' Runs Test on the UI thread with a hub stand-in of Layout and the main window pointed at it
    ''' (poll stopped, FX or else GS inverter option set), then closes both and the connection.
    ''' </summary>
    Private Sub OnHub(ByVal Layout As String, ByVal Test As Action(Of DeviceStandIn.AxsStandIn, MCOBControl.ProgramMain), Optional ByVal Fx As Boolean = True)
        Dim S As New DeviceStandIn.AxsStandIn(0, Layout)
        S.Start()
        MySettings.Default.OutbackAXSIPT = "127.0.0.1"
        MySettings.Default.OutbackAXSPort = S.Port
        MySettings.Default.AddOutbackAXSCheckBox = True
        ' Exactly one of the FX and GS options is set. The GS test passes Fx:=False.
        MySettings.Default.AddOutbackAXSFXCheck = Fx
        MySettings.Default.AddOutbackAXSGSCheck = Not Fx
        ' Both auto rules are off, so GetAXSData only reads and never writes control fields.
        MySettings.Default.AutoChargeOnChec = False
        MySettings.Default.AutoAcUseAutoOnOffCheck = False
        Try
            Ui.Run(Sub()
                       Dim Main As MCOBControl.ProgramMain = MyProject.Forms.ProgramMain
                       Main.Show()
                       Main.UpdateTimer1.Stop()
                       Try
                           Test(S, Main)
                       Finally
                           Main.Close()
                       End Try
                   End Sub)
        Finally
            MCOBControl.AXS_Disconnect()
            S.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub FxPanelShowsTheInverterReadings()
        OnHub("fx", Sub(S, Main)
                        S.SetField(3, 15, 8)
                        Main.GetAXSData()
                        ' Battery volts are the raw 262 of block 3 field 16 in tenths. The aux
                        ' temperature 77 F is 25 C converted: 25 × 9 / 5 + 32.
                        Assert.Equal({"5", "121 V", "4 A", "12 A", "26.2 V", "1", "8", "0", "31 C", "25 C", "77 F"},
                                     {Main.ObDataState.Text, Main.ObDataVACIN.Text, Main.ObData1.Text, Main.ObData3.Text, Main.ObBatVData.Text, Main.ObData2.Text,
                                      Main.ObData4.Text, Main.ObData5.Text, Main.ObData6.Text, Main.ObData7.Text, Main.ObDataAuxTemp.Text})
                        Assert.Equal(System.Drawing.Color.Yellow, Main.ObLabel4.BackColor)
                        Assert.Equal(System.Drawing.Color.DarkGray, Main.ObLabel5.BackColor)
                        ' An empty message means the read found the inverter and raised no error.
                        Assert.Equal("", MCOBControl.ExceptionMessageOb)
                    End Sub)
    End Sub

    <Theory>
    <InlineData("split", "3 A L1&L2 2 A", "6 A L1&L2 5 A", "30 C L&R 32 C", "51.2 V")>
    <InlineData("single", "5 A", "10 A", "28 C L&R 29 C", "25.4 V")>
    Public Sub OtherLayoutsFillTheirLegTexts(ByVal Layout As String, ByVal OutAmps As String, ByVal ChargeAmps As String, ByVal TranTemp As String, ByVal BatV As String)
        OnHub(Layout, Sub(S, Main)
                          Main.GetAXSData()
                          ' Split and single layouts fill the same labels with their own wording.
                          ' Split shows both legs ("L1&L2") and both transformer sides ("L&R").
                          Assert.Equal({OutAmps, ChargeAmps, TranTemp, BatV}, {Main.ObData1.Text, Main.ObData3.Text, Main.ObData6.Text, Main.ObBatVData.Text})
                      End Sub)
    End Sub

    <Fact>
    Public Sub GsInverterOptionAloneShowsTheReadings()
        OnHub("fx", Sub(S, Main)
                        Main.GetAXSData()
                        Assert.Equal("26.2 V", Main.ObBatVData.Text)
                    End Sub, Fx:=False)
    End Sub

    <Fact>
    Public Sub HubWithoutInverterReportsNoneListed()
        OnHub("none", Sub(S, Main)
                          Main.GetAXSData()
                          ' The exact text, including the leading space, is the message for a hub
                          ' that answers but lists no inverter.
                          Assert.Equal(" OutBack AXS OK, No Inverter Found Listed in AXS", MCOBControl.ExceptionMessageOb)
                          ' With no inverter listed, the hub's own temperature is still read and
                          ' shown.
                          Assert.Equal("77 F", Main.ObDataAuxTemp.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub HubLedClickRefreshesThePanelOverADroppedConnection()
        OnHub("fx", Sub(S, Main)
                        Main.GetAXSData()
                        ' This drops the connection behind the window's back. The LED click must
                        ' reconnect before it can refresh.
                        MCOBControl.DisconnectAXS()
                        ' Block 2 field 48 set to 30 C should show as 86 F (30 × 9 / 5 + 32) after
                        ' the click.
                        S.SetField(2, 48, 30)
                        Raise(Main.ConectLedBoxOb, "OnClick", EventArgs.Empty)
                        Assert.Equal("86 F", Main.ObDataAuxTemp.Text)
                        Assert.Equal("", Main.ExceptionMessageTextLabel.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub StoppedHubIsReportedAtItsAddressUntilItAnswers()
        OnHub("fx", Sub(S, Main)
                        S.Stop()
                        Raise(Main.ConectLedBoxOb, "OnClick", EventArgs.Empty)
                        ' The message names the configured address and port. Note the two spaces
                        ' after "At".
                        Assert.Equal("OutBack AXS Not Available No Device Found At  Ip/Port  127.0.0.1:" & MySettings.Default.OutbackAXSPort, Main.ExceptionMessageTextLabel.Text)
                        Dim Again As New DeviceStandIn.AxsStandIn(MySettings.Default.OutbackAXSPort, "fx")
                        Again.Start()
                        Raise(Main.ConectLedBoxOb, "OnClick", EventArgs.Empty)
                        Again.Stop()
                        Assert.Equal("", Main.ExceptionMessageTextLabel.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DeviceControlShowsAndWritesTheHubModes()
        OnHub("fx", Sub(S, Main)
                        MCOBControl.axsipAddress = "127.0.0.1"
                        Dim Dialog As MCOBControl.DeviceControlDialog = MyProject.Forms.DeviceControlDialog
                        Dialog.Show()
                        Assert.True(Dialog.ObUseAcYesRadio.Checked And Dialog.ObInverterOnRadio.Checked And Dialog.ObChargeAutoRadio.Checked)
                        ' Writes of mode 2 for use AC and inverter return 1. A charge mode of 4
                        ' returns -3.
                        Assert.Equal(1, MCOBControl.Use_AC_Mode_Change(2))
                        Assert.Equal(1, MCOBControl.Inverter_Mode_Change(2))
                        Assert.Equal(-3, MCOBControl.Charge_Mode_Change(4))
                        Raise(Dialog.ObControlGroupBox, "OnDoubleClick", EventArgs.Empty)
                        ' The double-click rereads the hub. The two writes of 2 now show as use AC
                        ' No and inverter Search.
                        Assert.True(Dialog.ObUseAcNoRadio.Checked And Dialog.ObInverterSearchRadio.Checked)
                        Dialog.Close()
                        Main.UpdateTimer1.Stop()
                    End Sub)
    End Sub

    <Fact>
    Public Sub ClassicAuxStillWritesAfterTheHubFailsARefreshOrTheOpening()
        Dim C As New DeviceStandIn.ClassicStandIn(0)
        C.Start()
        OnHub("fx", Sub(S, Main)
                        MCOBControl.axsipAddress = "127.0.0.1"
                        MySettings.Default.Classic1IP = "127.0.0.1" : MySettings.Default.Classic1Port = C.Port
                        ' Index 63 of ReturnedRegisters1 mirrors the Classic's register 4164, as
                        ' ClassicPollTests shows. The AUX radios start from it.
                        ReturnedRegisters1(63) = C.Reg(4164)
                        Dim Dialog As MCOBControl.DeviceControlDialog = MyProject.Forms.DeviceControlDialog
                        Dialog.Show()
                        ' With no registers left, hub reads fail, so the refresh reports "Update
                        ' Data Error".
                        S.Registers.Clear()
                        Raise(Dialog.ObControlGroupBox, "OnDoubleClick", EventArgs.Empty)
                        Assert.StartsWith("Update Data Error", Ui.Messages.Last())
                        Dialog.C1ControlAux1OffRadio.Checked = True
                        ' The Classic write still happens despite the hub failure. Clearing AUX
                        ' 1's mode bits turns &H41 into &H1.
                        Assert.Equal(&H1, CInt(C.Reg(4164)))
                        Dialog.Close()
                        Dialog = MyProject.Forms.DeviceControlDialog
                        Dialog.Show()
                        ' Reopening tries to connect to the empty hub and fails. The Classic AUX
                        ' write after it must still work.
                        Assert.StartsWith("Failed To Connect", Ui.Messages.Last())
                        Dialog.C1ControlAux1AutoRadio.Checked = True
                        Assert.Equal(&H41, CInt(C.Reg(4164)))
                        Dialog.Close()
                        Main.UpdateTimer1.Stop()
                    End Sub)
        C.Stop()
    End Sub

    <Fact>
    Public Sub DataTablesListTheBlocksAndReadTheSelectedOne()
        Dim S As New DeviceStandIn.AxsStandIn(0, "fx")
        S.Start()
        MCOBControl.axsipAddress = "127.0.0.1"
        MCOBControl.axstcpPort = S.Port
        Try
            Ui.Run(Sub()
                       Dim Tables As MCOBControl.TabedDatamain = MyProject.Forms.TabedDatamain
                       ' With tab index 3 selected, GetActiveAXSTabfields fills the block list and
                       ' block 3's grid without the window being shown.
                       Tables.AxsDataTabControl1.SelectedIndex = 3
                       Tables.GetActiveAXSTabfields()
                       Dim Cells = Function(Row As DataGridViewRow) Row.Cells.Cast(Of DataGridViewCell).Select(Function(C) CStr(C.Value)).ToArray()
                       Assert.Equal(4, Tables.DevBlockTableDataGridView.Rows.Count)
                       ' Block 3 spans 40059 to 40082, which is 40082 − 40059 + 1 = 24 fields.
                       Assert.Equal({"3", "64113", "FX Inverter", "40059", "40082", "24"}, Cells(Tables.DevBlockTableDataGridView.Rows(2)))
                       ' Field 16 sits at 40059 + 15 = 40074. Its raw 262 in tenths is shown as
                       ' "26.2 V".
                       Assert.Equal({"16", "Battery Voltage", "26.2 V", "", "16", "40074", "262", "3"}, Cells(Tables.Block3DataGridView.Rows(15)))
                       ' The window was never shown, so it is disposed instead of closed.
                       Tables.Dispose()
                   End Sub)
        Finally
            MCOBControl.AXS_Disconnect()
            S.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ConnectTellsNoConnectionFromNoHub()
        Dim C As New DeviceStandIn.ClassicStandIn(0)
        C.Start()
        Assert.Equal(-2, MCOBControl.ConnectOutbackAXS("127.0.0.1", C.Port))
        C.Stop()
        Assert.Equal(-1, MCOBControl.ConnectOutbackAXS("127.0.0.1", C.Port))
    End Sub

End Class
