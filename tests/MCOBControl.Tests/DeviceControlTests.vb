''' <summary>The Device Control dialog's AUX modes of the Classics, clear logs, OK and Cancel.</summary>
Public Class DeviceControlTests

    ''' <summary>
    ''' Starts Classic stand-ins 1 and 2 (register 4165 of the second = Aux12), points the settings
    ''' at them, puts their register 4165 where polling leaves it, opens the dialog and runs Test.
    ''' </summary>
    Private Shared Sub WithDialog(ByVal Aux12 As Integer, ByVal Test As Action(Of DeviceControlDialog, DeviceStandIn.ClassicStandIn, DeviceStandIn.ClassicStandIn))
        Dim S1 As New DeviceStandIn.ClassicStandIn(0), S2 As New DeviceStandIn.ClassicStandIn(0)
        S2.SetReg(4164, Aux12)
        S1.Start() : S2.Start()
        Ui.Run(Sub()
                   MySettings.Default.AddOutbackAXSFXCheck = False
                   MySettings.Default.AddSecondClassic_Check = True
                   MySettings.Default.AddThirdClassic_Check = False
                   MySettings.Default.Classic1IP = "127.0.0.1" : MySettings.Default.Classic1Port = S1.Port : MySettings.Default.Classic1Ser = 12345
                   MySettings.Default.Classic2IP = "127.0.0.1" : MySettings.Default.Classic2Port = S2.Port : MySettings.Default.Classic2Ser = 12345
                   ' The dialog sets its AUX radios from index 63 of these arrays. They are seeded
                   ' as a poll would leave them, without running one.
                   ReturnedRegisters1 = New UShort(99) {} : ReturnedRegisters1(63) = S1.Reg(4164)
                   ReturnedRegisters2 = New UShort(99) {} : ReturnedRegisters2(63) = S2.Reg(4164)
                   Dim Dialog As DeviceControlDialog = MyProject.Forms.DeviceControlDialog
                   Dialog.Show()
                   Try
                       Test(Dialog, S1, S2)
                   Finally
                       If Not Dialog.IsDisposed Then Dialog.Close()
                       MyProject.Forms.ProgramMain.UpdateTimer1.Stop()
                       ' Reset to OK so later tests confirm the "On" prompt by default.
                       Ui.DialogAnswer = DialogResult.OK
                       S1.Stop() : S2.Stop()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub RadiosShowEachClassicsAuxModesAndAux2UsedForWbJr()
        WithDialog(&H1280, Sub(D, S1, S2)
                               Assert.True(D.C1ControlAux1AutoRadio.Checked And D.C1ControlAux2OffRadio.Checked And D.C1ControlAux2OnRadio.Enabled)
                               Assert.Equal("Aux 2 Manual On Off", D.C1Aux2ContGroupBox.Text)
                               Assert.True(D.C2ControlAux1OnRadio.Checked)
                               ' The other bits of &H1280 make the dialog disable all of Classic
                               ' 2's AUX 2 radios.
                               Assert.False(D.C2ControlAux2OffRadio.Enabled Or D.C2ControlAux2AutoRadio.Enabled Or D.C2ControlAux2OnRadio.Enabled)
                               Assert.Equal("Aux 2 Is Used For Wb Jr", D.C2Aux2ContGroupBox.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub ChangesInOneOpeningKeepEachOtherAndOnAsksOnce()
        WithDialog(&H41, Sub(D, S1, S2)
                             D.C1ControlAux1OffRadio.Checked = True
                             ' Off clears AUX 1's bits 6 and 7, so &H41 becomes &H1.
                             Assert.Equal(&H1, CInt(S1.Reg(4164)))
                             D.C1ControlAux2AutoRadio.Checked = True
                             ' AUX 2 Auto sets bit 14 on top of the value just written. &H1
                             ' becomes &H4001, so the earlier Off is kept.
                             Assert.Equal(&H4001, CInt(S1.Reg(4164)))
                             Dim Asked As Integer = Ui.Messages.Count
                             D.C1ControlAux1OnRadio.Checked = True
                             ' Choosing On asks exactly once. The answer is OK, set by
                             ' WithDialog's reset.
                             Assert.Equal(Asked + 1, Ui.Messages.Count)
                             ' On sets bits 6 and 7 to 2, giving &H4081 with AUX 2 Auto kept.
                             Assert.Equal(&H4081, CInt(S1.Reg(4164)))
                             Assert.Equal("Successfully Changed Value", D.C1ControlErrLabel.Text)
                             D.C2ControlAux2AutoRadio.Checked = True
                             ' Classic 2 is written on its own: &H41 plus AUX 2 Auto gives &H4041.
                             Assert.Equal(&H4041, CInt(S2.Reg(4164)))
                             Assert.Equal("Successfully Changed Value", D.C2ControlErrLabel.Text)
                         End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingOnAsksAndCancelChangesNothing()
        WithDialog(&H41, Sub(D, S1, S2)
                             D.C1ControlAux1OffRadio.Checked = True
                             Ui.DialogAnswer = DialogResult.Cancel
                             D.C1ControlAux1OnRadio.Checked = True
                             Assert.StartsWith("Are You Shure", Ui.Messages.Last())
                             ' The Cancel answer to the On prompt leaves register 4164 at the Off
                             ' value written just before.
                             Assert.Equal(&H1, CInt(S1.Reg(4164)))
                             ' The radios go back to Off, so the dialog still matches the
                             ' register.
                             Assert.True(D.C1ControlAux1OffRadio.Checked And Not D.C1ControlAux1OnRadio.Checked)
                         End Sub)
    End Sub

    <Fact>
    Public Sub WrongSerialShowsTheUnlockErrorAndChangesNothing()
        WithDialog(&H41, Sub(D, S1, S2)
                             MySettings.Default.Classic1Ser = 999
                             D.C1ControlAux1OffRadio.Checked = True
                             Assert.Contains("Error: Write Unlock", Ui.Messages.Last())
                             Assert.StartsWith("Write Unlock Error", D.C1ControlErrLabel.Text)
                             Assert.Equal(&H41, CInt(S1.Reg(4164)))
                             ' After the failure, the radio returns to Auto, the mode register
                             ' 4164 still holds.
                             Assert.True(D.C1ControlAux1AutoRadio.Checked)
                         End Sub)
    End Sub

    <Fact>
    Public Sub ClearLogsClearsTheChosenLog()
        WithDialog(&H41, Sub(D, S1, S2)
                             D.C1ClearLog4354Button.PerformClick()
                             Dim Logs As ClearClassicLogs1 = MyProject.Forms.ClearClassicLogs1
                             ' Each clear-log button opens the same dialog and names the Classic
                             ' it will clear in its caption.
                             Assert.Contains(MySettings.Default.Classic1Name, Logs.Text)
                             D.C2ClearLog4354Button.PerformClick()
                             Assert.Contains(MySettings.Default.Classic2Name, Logs.Text)
                             ' Clicking Classic 1's button again points the dialog back at Classic
                             ' 1 before the clear.
                             D.C1ClearLog4354Button.PerformClick()
                             Logs.LifetimeRadio.Checked = True
                             Logs.ClearLogsButton.PerformClick()
                             Logs.Close()
                             Assert.Equal(2, S1.LogsCleared)
                             Assert.Equal(0, CInt(S1.Reg(4126)))
                             Assert.NotEqual(0, CInt(S1.Reg(4117)))
                         End Sub)
    End Sub

    <Fact>
    Public Sub OkKeepsCancelDropsAndBothRestartThePoll()
        ' The setting starts at 30. The OK pass stores 45, and the Cancel pass must leave it at
        ' 45.
        MySettings.Default.AutoChargeTime = 30
        ' The order matters. Cancel runs after OK, so its check of 45 minutes relies on the OK
        ' pass.
        For Each Ok As Boolean In {True, False}
            WithDialog(&H41, Sub(D, S1, S2)
                                 D.AutoChargeTimeNumericUpDown.Value = If(Ok, 45, 60)
                                 If Ok Then D.OK_Button.PerformClick() Else D.Cancel_Button.PerformClick()
                                 Assert.True(D.IsDisposed)
                                 Assert.True(MyProject.Forms.ProgramMain.UpdateTimer1.Enabled)
                                 ' 45 minutes × 60000 = 2,700,000 ms after both OK and Cancel. The
                                 ' 60 typed before Cancel is dropped.
                                 Assert.Equal(45 * 60000, CInt(AutoCharge_Time))
                             End Sub)
        Next
    End Sub

End Class
