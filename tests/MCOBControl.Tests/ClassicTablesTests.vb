''' <summary>The Classic side of the data tables window (TabedDatamain).</summary>
Public Class ClassicTablesTests

    ''' <summary>Starts a Classic stand-in, points the window's address at it and opens the window.</summary>
    Private Shared Sub WithWindow(ByVal Address As String, ByVal Test As Action(Of TabedDatamain, DeviceStandIn.ClassicStandIn))
        Dim S As New DeviceStandIn.ClassicStandIn(0)
        S.Start()
        Ui.Run(Sub()
                   MySettings.Default.AddOutbackAXSFXCheck = False
                   ' Address and port are set before the window is shown. The empty-address test
                   ' uses this to get the address dialog.
                   MySettings.Default.ClassicTabIP = Address
                   MySettings.Default.ClassicTabPort = S.Port
                   MySettings.Default.TabCWriteLockPassword = "12345"
                   Dim Window As TabedDatamain = MyProject.Forms.TabedDatamain
                   Window.Show()
                   Try
                       Test(Window, S)
                   Finally
                       ' Some tests close the window themselves, so it is closed here only if it
                       ' still exists.
                       If Not Window.IsDisposed Then Window.Close()
                       ' Closing the tables window restarts the main poll, so it is stopped again.
                       MyProject.Forms.ProgramMain.UpdateTimer1.Stop()
                       ' The dialog hook is cleared so a later test does not answer dialogs with
                       ' this test's code.
                       Ui.OnDialog = Nothing
                       S.Stop()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub GetClassicDataFillsTheThreeTabsAndNamesTheModel()
        WithWindow("127.0.0.1", Sub(T, S)
                                    T.GetClassicDataButton2.PerformClick()
                                    Assert.Equal({15, 23, 25}, {T.Classic1DataGridView.Rows.Count, T.Classic2DataGridView.Rows.Count, T.Classic3DataGridView.Rows.Count})
                                    Assert.Contains("Classic 150 Charge Controller Detected", T.AxsErrorLabel1.Text)
                                    ' Values are shown with two spaces before the unit.
                                    Assert.Equal("52.3  V", T.Classic2DataGridView.Rows(0).Cells(2).Value)
                                End Sub)
    End Sub

    <Fact>
    Public Sub EmptyAddressOpensTheAddressDialogWhichSavesTheAddress()
        WithWindow("", Sub(T, S)
                           T.GetClassicDataButton2.PerformClick()
                           Dim Settings As ClassicTabIpSettings = MyProject.Forms.ClassicTabIpSettings
                           Assert.True(Settings.Visible)
                           Settings.IpTextBox.Text = "127.0.0.1"
                           ' OK must save the entered address in ClassicTabIP.
                           Settings.OK_Button.PerformClick()
                           Assert.Equal("127.0.0.1", MySettings.Default.ClassicTabIP)
                       End Sub)
    End Sub

    <Fact>
    Public Sub WrongAddressShowsTheConnectError()
        WithWindow("127.0.0.1", Sub(T, S)
                                    S.Stop()
                                    T.GetClassicDataButton2.PerformClick()
                                    ' The label starts with the -1 code for a connection that
                                    ' could not be made.
                                    Assert.StartsWith("-1: Connection failed", T.AxsErrorLabel1.Text)
                                    Assert.StartsWith("Connect Error Occurred", Ui.Messages.Last())
                                End Sub)
    End Sub

    <Fact>
    Public Sub WriteOnSettingsRowsAsksWritesAndRefreshes()
        WithWindow("127.0.0.1", Sub(T, S)
                                    Dim Seen As New List(Of String)
                                    ' The hook sees each dialog the window opens, in order. It
                                    ' fills and confirms only the value dialogs; the warning
                                    ' dialogs are just recorded.
                                    Ui.OnDialog = Sub(F)
                                                      Seen.Add(F.GetType().Name)
                                                      If TypeOf F Is WriteCDataDialog Then
                                                          DirectCast(F, WriteCDataDialog).NewValueTextBox.Text = "14.6"
                                                          DirectCast(F, WriteCDataDialog).OK_Button.PerformClick()
                                                      ElseIf TypeOf F Is WriteCAux12Dialog Then
                                                          DirectCast(F, WriteCAux12Dialog).NewValueTextBox.Text = "66"
                                                          DirectCast(F, WriteCAux12Dialog).OK_Button.PerformClick()
                                                      End If
                                                  End Sub
                                    T.GetClassicDataButton2.PerformClick()
                                    ' Row 0 takes a value through WriteCDataDialog, and row 7
                                    ' takes one through WriteCAux12Dialog. Each write is preceded
                                    ' by a warning dialog.
                                    Raise(T.Classic3DataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))
                                    Raise(T.Classic3DataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(3, 7))
                                    Assert.Equal({"WriteCWarningDialog", "WriteCDataDialog", "WriteCWarningDialog", "WriteCAux12Dialog"}, Seen)
                                    ' "14.6" is written as 146 in tenths to register 4148.
                                    Assert.Equal(146, CInt(S.Reg(4148)))
                                    Assert.Equal(66, CInt(S.Reg(4164)))
                                    Assert.Equal("14.6  V", T.Classic3DataGridView.Rows(0).Cells(2).Value)
                                    ' 66 lands unscaled in register 4164 and is shown back in hex
                                    ' as 0x0042.
                                    Assert.Equal("0x0042  ", T.Classic3DataGridView.Rows(7).Cells(2).Value)
                                End Sub)
    End Sub

    <Fact>
    Public Sub ClearLogsRowOpensTheClearLogsDialog()
        WithWindow("127.0.0.1", Sub(T, S)
                                    T.GetClassicDataButton2.PerformClick()
                                    ' Row 24, the last of the 25 rows, opens the clear-logs dialog
                                    ' instead of a write dialog. That dialog takes the window's
                                    ' port.
                                    Raise(T.Classic3DataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(3, 24))
                                    Dim Logs As ClearClassicLogs1 = MyProject.Forms.ClearClassicLogs1
                                    Assert.True(Logs.Visible)
                                    Assert.Equal(S.Port, Logs.CCL_Port)
                                    Logs.Close()
                                End Sub)
    End Sub

    <Fact>
    Public Sub TabCaptionsAreDrawnByTheWindow()
        WithWindow("127.0.0.1", Sub(T, S)
                                    For Each Tabs As TabControl In {T.MainTabControl1, T.ClassicFeildTabControl1, T.AxsDataTabControl1}
                                        Assert.Equal(TabDrawMode.OwnerDrawFixed, Tabs.DrawMode)
                                        Dim Area As New System.Drawing.Rectangle(0, 0, 200, 30)
                                        Dim Image As New System.Drawing.Bitmap(Area.Width, Area.Height)
                                        Raise(Tabs, "OnDrawItem", New DrawItemEventArgs(System.Drawing.Graphics.FromImage(Image), Tabs.Font, Area, 0, DrawItemState.Selected))
                                        ' A new Bitmap starts fully transparent, so one pixel with
                                        ' alpha above 0 proves the tab drawing painted something.
                                        Assert.Contains(Enumerable.Range(0, Area.Width * Area.Height), Function(I) Image.GetPixel(I Mod Area.Width, I \ Area.Width).A > 0)
                                    Next
                                End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowRestartsTheMainPoll()
        WithWindow("127.0.0.1", Sub(T, S)
                                    Assert.False(MyProject.Forms.ProgramMain.UpdateTimer1.Enabled)
                                    T.Close()
                                    ' Closing the tables window is what turns the main poll back
                                    ' on.
                                    Assert.True(MyProject.Forms.ProgramMain.UpdateTimer1.Enabled)
                                End Sub)
    End Sub

    <Fact>
    Public Sub ConnectTellsNoClassicFromAFailedRead()
        Dim Device As New DeviceStandIn.ModbusServer(0)
        ' A plain Modbus server with this register set answers the read but is not taken as a
        ' Classic, so the result is -2.
        Device.SetReg(4100, 100)
        Device.Start()
        Assert.Equal(-2, ConnectToClassic("127.0.0.1", Device.Port))
        Device.Registers.Clear()
        ' With no registers, the read itself fails, so the result is -3.
        Assert.Equal(-3, ConnectToClassic("127.0.0.1", Device.Port))
        Device.Stop()
    End Sub

    <Fact>
    Public Sub PasswordThatIsNoNumberIsRefused()
        Dim S As New DeviceStandIn.ClassicStandIn(0)
        S.Start()
        Ui.Run(Sub()
                   Assert.Equal(1, ConnectClassicDll("127.0.0.1", S.Port))
                   ' A password that does not parse as a number is refused with -1, and a
                   ' write-unlock error message is shown.
                   Assert.Equal(-1, SetWritePasWrdClassic("abc"))
                   Assert.StartsWith(" Error: Write Unlock", Ui.Messages.Last())
               End Sub)
        S.Stop()
    End Sub

End Class
