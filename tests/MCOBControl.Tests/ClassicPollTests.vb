
''' <summary>The main window's poll reads the Classics (GetClassic1Data/2/3).</summary>
Public Class ClassicPollTests

    ''' <summary>Shows the main window with Classic N on PortN (0 = not enabled), WbJr on, no AXS.</summary>
    Friend Shared Function ShowMain(ByVal Port1 As Integer, ByVal Port2 As Integer, ByVal Port3 As Integer) As MCOBControl.ProgramMain
        ' ShowMain is Friend Shared so AutoControlTests can reuse it. Any settings a caller
        ' changes afterwards are in force at the next explicit poll.
        With MySettings.Default
            .AddOutbackAXSCheckBox = False
            .AutoUseC1Aux1RadioCheck = False
            .Classic1IP = "127.0.0.1" : .Classic2IP = "127.0.0.1" : .Classic3IP = "127.0.0.1"
            .Classic1Port = Port1 : .Classic2Port = Port2 : .Classic3Port = Port3
            ' A 2000 ms connect timeout for each Classic. The silent-device test lowers Classic
            ' 3's timeout after this.
            .C1ConTimeOut = 2000 : .C2ConTimeOut = 2000 : .C3ConTimeOut = 2000
            .CL1WbJrInst = True : .CL2WbJrInst = True : .CL3WbJrInst = True
            ' A port of 0 leaves that Classic disabled. Classic 1 is always used.
            .AddSecondClassic_Check = Port2 <> 0
            .AddThirdClassic_Check = Port3 <> 0
        End With
        Dim Main As MCOBControl.ProgramMain = MyProject.Forms.ProgramMain
        Main.Show()
        ' The poll timer is stopped so readings change only when a test calls Clasic1UpDate.
        Main.UpdateTimer1.Stop()
        Return Main
    End Function

    <Fact>
    Public Sub PollShowsClassic1ReadingsAndWbJr()
        Dim S As New DeviceStandIn.ClassicStandIn(0) : S.Start()
        Ui.Run(Sub()
                   Dim Main As MCOBControl.ProgramMain = ShowMain(S.Port, 0, 0)
                   ' A single Clasic1UpDate reads every enabled Classic. The next test sees
                   ' Classics 2 and 3 filled by one call.
                   Main.Clasic1UpDate()
                   Assert.Equal("", Main.ExceptionMessageTextLabel.Text)
                   Assert.Equal("52.3 V", Main.BatVoltLabel.Text)
                   Assert.Equal("Float", Main.ChargeStateLabel.Text)
                   Assert.Equal("-12.5 A", Main.C1DataWbAmp.Text)
                   Assert.Equal("65541 Ah", Main.C1DataWbNet.Text)
                   ' Index 63 keeps the raw register 4164. &H41 has AUX 1 mode bits 1 (Auto).
                   Assert.Equal(&H41, CInt(ReturnedRegisters1(63)))
                   Main.Close()
               End Sub)
        S.Stop()
    End Sub

    <Fact>
    Public Sub PollShowsClassic2And3AndTheTotal()
        Dim S As New DeviceStandIn.ClassicStandIn(0) : S.Start()
        Ui.Run(Sub()
                   ' Both Classic 2 display options are turned off before ShowMain, so C2Data3 is
                   ' hidden while Classic 3's labels stay visible.
                   MySettings.Default.Cl2Show_A_out_Check = False
                   MySettings.Default.CL2AmpHours_Day_Check = False
                   Dim Main As MCOBControl.ProgramMain = ShowMain(S.Port, S.Port, S.Port)
                   Assert.True(Main.C3Data3.Visible And Main.C3Data5.Visible And Not Main.C2Data3.Visible)
                   Main.Clasic1UpDate()
                   Assert.Equal("", Main.ExceptionMessageTextLabel.Text)
                   Assert.Equal("52.3 V", Main.C2DatBatVolt.Text)
                   Assert.Equal("-12.5 A", Main.C2Data0Wb.Text)
                   Assert.Equal("102.4 V", Main.C3Data1.Text)
                   Assert.Equal("-12.5 A", Main.C3Data0Wb.Text)
                   ' The total adds the three Classics' power. Each reads 654W, as the next test
                   ' shows for one Classic, so 3 × 654 = 1962W.
                   Assert.Equal("1962W", Main.C1Data8.Text)
                   Main.Close()
               End Sub)
        S.Stop()
    End Sub

    <Fact>
    Public Sub RefusedClassic1IsReportedAndClassic2StillPolled()
        Dim S As New DeviceStandIn.ClassicStandIn(0) : S.Start()
        ' Binding to port 0 and stopping at once yields a port with no listener, so Classic 1's
        ' connection is refused.
        Dim Closed As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0) : Closed.Start()
        Dim ClosedPort As Integer = CType(Closed.LocalEndpoint, Net.IPEndPoint).Port
        Closed.Stop()
        Ui.Run(Sub()
                   Dim Main As MCOBControl.ProgramMain = ShowMain(ClosedPort, S.Port, 0)
                   Main.Clasic1UpDate()
                   Assert.StartsWith("Classic 1 Not Available", Main.ExceptionMessageTextLabel.Text)
                   Assert.Contains("127.0.0.1:" & ClosedPort, Main.ExceptionMessageTextLabel.Text)
                   ' The failed read still leaves ReturnedRegisters1 at 151 entries.
                   Assert.Equal(151, ReturnedRegisters1.Length)
                   Assert.Equal("52.3 V", Main.C2DatBatVolt.Text)
                   ' Only Classic 2 was read, so the total is its 654W alone.
                   Assert.Equal("654W", Main.C1Data8.Text)
                   Main.Close()
               End Sub)
        S.Stop()
    End Sub

    <Fact>
    Public Sub SilentClassic3FailsAfterItsTimeOut()
        Dim S As New DeviceStandIn.ClassicStandIn(0) : S.Start()
        ' This listener accepts connections but never answers, so Classic 3's read can only end by
        ' timing out.
        Dim Silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0) : Silent.Start()
        Ui.Run(Sub()
                   Dim Main As MCOBControl.ProgramMain = ShowMain(S.Port, 0, CType(Silent.LocalEndpoint, Net.IPEndPoint).Port)
                   ' Set after ShowMain's 2000 ms so the failure comes after 300 ms. Classic 1 is
                   ' still read before it.
                   MySettings.Default.C3ConTimeOut = 300
                   Main.Clasic1UpDate()
                   Assert.StartsWith("Classic 3 Not Available", Main.ExceptionMessageTextLabel.Text)
                   Assert.Equal(151, ReturnedRegisters3.Length)
                   Assert.Equal("52.3 V", Main.BatVoltLabel.Text)
                   Main.Close()
               End Sub)
        Silent.Stop()
        S.Stop()
    End Sub

End Class
