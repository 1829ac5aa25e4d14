''' <summary>The auto control rules the main window's poll runs.</summary>
Public Class AutoControlTests

    ''' <summary>AUX 1 mode (0 Off, 1 Auto, 2 On) the Classic stand-in holds in register 4165.</summary>
    Private Shared Function Aux1Mode(ByVal S As DeviceStandIn.ClassicStandIn) As Integer
        ' Bits 6 and 7 hold the AUX 1 mode. For example, &H81 And &HC0 gives &H80, and shifting
        ' right by 6 gives 2 (On). &H41 gives 1 (Auto) and &H01 gives 0 (Off).
        Return (S.Reg(4164) And &HC0) >> 6
    End Function

    Private Shared Function ShowMainWithAux1Rule(ByVal S As DeviceStandIn.ClassicStandIn) As MCOBControl.ProgramMain
        ' Only Classic 1 is enabled, and the poll timer is already stopped. Readings therefore
        ' come only from the explicit Clasic1UpDate calls below.
        Dim Main As MCOBControl.ProgramMain = ClassicPollTests.ShowMain(S.Port, 0, 0)
        With MySettings.Default
            .Classic1Ser = S.Password : .AutoUseC1Aux1RadioCheck = True
            ' AUX 1 goes on above 20 A and starts its off wait below 5 A. The 0.1 off time must
            ' finish within the 10 second wait in the first test.
            .AutoAux1AmpsValueON = 20 : .AutoAux1AmpsValueOFF = 5 : .AutoAux1AmpsOFFTime = 0.1D
            ' With the off-mode radio checked, the off wait ends by writing AUX 1 mode 0 rather
            ' than Auto.
            .AutoAux1OFFRadioCheck = True : .AutoAux1AutoRadioCheck = False
        End With
        Return Main
    End Function

    <Fact>
    Public Sub ShuntAmpsTurnAux1OnAndAfterTheWaitOff()
        Dim S As New DeviceStandIn.ClassicStandIn(0) : S.Start()
        Ui.Run(Sub()
                   Dim Main As MCOBControl.ProgramMain = ShowMainWithAux1Rule(S)
                   ' Taken in tenths, 250 reads as 25.0 A, which is over the ON value of 20, so
                   ' the poll writes AUX 1 On (mode 2).
                   S.SetReg(4369, 250)
                   Main.Clasic1UpDate()
                   Assert.Equal(2, Aux1Mode(S))
                   ' 30 reads as 3.0 A, under the OFF value of 5. This starts the delay, but AUX 1
                   ' stays On until the delay runs out.
                   S.SetReg(4369, 30)
                   Main.Clasic1UpDate()
                   Assert.True(Aux1Delay_TimerRuning)
                   Assert.Equal(2, Aux1Mode(S))
                   ' WaitUntil keeps the UI running until AUX 1 reads Off or 10 seconds pass. The
                   ' delay's timer fires only while the UI runs.
                   Assert.True(Ui.WaitUntil(Function() Aux1Mode(S) = 0, 10000))
                   Assert.False(Main.CountDownTimer.Enabled)
                   Main.Close()
               End Sub)
        S.Stop()
    End Sub

    <Fact>
    Public Sub AmpsBackAboveOffValueStopTheWait()
        Dim S As New DeviceStandIn.ClassicStandIn(0) : S.Start()
        Ui.Run(Sub()
                   Dim Main As MCOBControl.ProgramMain = ShowMainWithAux1Rule(S)
                   S.SetReg(4164, &H81)
                   S.SetReg(4369, 30)
                   Main.Clasic1UpDate()
                   ' 3.0 A is under the 5 A OFF value, so the off delay timer starts.
                   Assert.True(Main.DelayAux1OffTimer.Enabled)
                   S.SetReg(4369, 100)
                   Main.Clasic1UpDate()
                   ' 10.0 A is back above the OFF value, so the same poll stops the delay before
                   ' it can fire.
                   Assert.False(Main.DelayAux1OffTimer.Enabled)
                   ' The condition never holds, so this simply runs the UI for 2 seconds. Any
                   ' delay left running would fire in that time and switch AUX 1 off.
                   Ui.WaitUntil(Function() False, 2000)
                   Assert.Equal(2, Aux1Mode(S))
                   Main.Close()
               End Sub)
        S.Stop()
    End Sub

    ''' <summary>The main window on a hub stand-in with FX layout, the hub rules' delays at 500 ms.</summary>
    Private Shared Function ShowMainWithHub(ByVal S As DeviceStandIn.AxsStandIn, ByVal ChargeRule As Boolean) As MCOBControl.ProgramMain
        ' Classics 2 and 3 are turned off so the hub is the only remote device besides Classic 1.
        With MySettings.Default
            .AddSecondClassic_Check = False : .AddThirdClassic_Check = False
            .OutbackAXSIPT = "127.0.0.1" : .OutbackAXSPort = S.Port
            .AddOutbackAXSCheckBox = True : .AddOutbackAXSFXCheck = True
            ' ChargeRule chooses exactly one rule. Either the charge rule runs (start under 24 V,
            ' stop over 28.8 V) or the AC use rule runs (drop AC over 28 V, take it under 24 V).
            .AutoChargeOnChec = ChargeRule : .AutoChargeStartVolts = 24 : .AutoChargeStopVolts = 28.8D
            .AutoAcUseAutoOnOffCheck = Not ChargeRule : .AutoAcBatVLess = 24 : .AutoAcBatVMore = 28
            ' The AC use rule takes AC only when AC is present. The second hub test relies on this
            ' check.
            .AutoUseAC_ACPresentCheck = True : .AutoAcUseIsInFloatCheck = False
        End With
        Dim Main As MCOBControl.ProgramMain = MyProject.Forms.ProgramMain
        Main.Show()
        ' The poll timer is stopped so only the test's GetAXSData calls read the hub and run the
        ' rules.
        Main.UpdateTimer1.Stop()
        ' These delays are in milliseconds; DeviceControlTests shows AutoCharge_Time as minutes
        ' times 60000. Setting them after Show, before any poll, makes every hold in these tests
        ' 500 ms.
        AutoCharge_Time = 500 : UseAC_UpdateTime = 500 : NotUseAC_UpdateTime = 500
        Return Main
    End Function

    ''' <summary>A field of the hub's control block as the stand-in holds it.</summary>
    Private Shared Function ControlField(ByVal S As DeviceStandIn.AxsStandIn, ByVal Number As Integer) As Integer
        ' Block numbers and field numbers both count from 1, while aryBlockDatafields counts from
        ' 0. For example, field 70 of the control block is read at StartAddress + 69.
        Return S.Reg(aryBlockDatafields(OB_Control_Block - 1).StartAddress + Number - 1)
    End Function

    <Fact>
    Public Sub LowVoltsStartTheChargerAndHighVoltsStopItAfterTheHold()
        Dim S As New DeviceStandIn.AxsStandIn(0, "fx") : S.Start()
        Ui.Run(Sub()
                   Dim Main As MCOBControl.ProgramMain = ShowMainWithHub(S, True)
                   ' Field 16 of block 3 is the battery voltage in tenths, so 230 is 23.0 V, under
                   ' the 24 V start value.
                   S.SetField(3, 16, 230)
                   Main.GetAXSData()
                   ' Control field 70 reads 3 while the rule has the charger on and returns to 1
                   ' once it stops it.
                   Assert.Equal(3, ControlField(S, 70))
                   Assert.True(ChargOffOn)
                   ' 29.0 V is over the 28.8 V stop value. This starts the hold, and the charger
                   ' stays on (3) until the hold ends.
                   S.SetField(3, 16, 290)
                   Main.GetAXSData()
                   Assert.True(AutoCharge_TimerRuning)
                   Assert.Equal(3, ControlField(S, 70))
                   Assert.True(Ui.WaitUntil(Function() ControlField(S, 70) = 1))
                   Assert.False(ChargOffOn)
                   Main.Close()
               End Sub)
        MCOBControl.AXS_Disconnect()
        S.Stop()
    End Sub

    <Fact>
    Public Sub BatteryVoltsDropAndTakeAcUseAfterTheirDelays()
        Dim S As New DeviceStandIn.AxsStandIn(0, "fx") : S.Start()
        Ui.Run(Sub()
                   Dim Main As MCOBControl.ProgramMain = ShowMainWithHub(S, False)
                   ' 29.0 V is over the 28 V limit, so the delay to stop using AC starts. Field 67
                   ' stays 1 until the delay runs out and writes 2.
                   S.SetField(3, 16, 290)
                   Main.GetAXSData()
                   Assert.True(NotUseAC_TimerRuning)
                   Assert.Equal(1, ControlField(S, 67))
                   Assert.True(Ui.WaitUntil(Function() ControlField(S, 67) = 2))
                   S.SetField(3, 16, 230)
                   ' Block 3 field 23 at 0 leaves the AC-present check unmet. The 23.0 V reading
                   ' alone therefore starts no use-AC delay.
                   S.SetField(3, 23, 0)
                   Main.GetAXSData()
                   Assert.False(UseAC_TimerRuning)
                   ' Field 23 at 121 is read as AC present (the FX panel shows it as 121 V). The
                   ' same low battery voltage now starts the delay that sets field 67 back to 1.
                   S.SetField(3, 23, 121)
                   Main.GetAXSData()
                   Assert.True(UseAC_TimerRuning)
                   Assert.True(Ui.WaitUntil(Function() ControlField(S, 67) = 1))
                   Main.Close()
               End Sub)
        MCOBControl.AXS_Disconnect()
        S.Stop()
    End Sub

End Class
