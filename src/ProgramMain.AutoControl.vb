Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Classic 1 AUX 1 by the WbJr shunt amps (each Classic 1 poll): above AutoAux1AmpsValueON it
    ''' turns AUX 1 on; below AutoAux1AmpsValueOFF for AutoAux1AmpsOFFTime minutes it sets AUX 1
    ''' to Auto or OFF as the Device Control dialog's radios say. Amps between the two values
    ''' stop a running wait.
    ''' </summary>
    Private Sub AutoAux1_CheckIf()
        ' WbJrAmps holds tenths of an amp, as read from the shunt.
        Dim Amps As Decimal = WbJrAmps / 10
        Dim Aux1Mode As Integer = (ReturnedRegisters1(63) And &HC0) >> 6
        Dim OffMode As Integer = If(My.Settings.AutoAux1OFFRadioCheck, 0, 1)
        If Amps > My.Settings.AutoAux1AmpsValueON Then
            StopAux1Delay()
            If Aux1Mode <> 2 Then WriteClassic1Aux1Mode(2)
        ElseIf Amps < My.Settings.AutoAux1AmpsValueOFF And Aux1Mode <> OffMode Then
            If Not Aux1Delay_TimerRuning Then
                Aux1DelayOff_TimeUp = False
                DelayAux1OffTimer.Interval = CInt(My.Settings.AutoAux1AmpsOFFTime * 60000)
                DelayAux1OffTimer.Start()
                Aux1Delay_TimerRuning = True
                CountDownTime = DelayAux1OffTimer.Interval \ 1000
                CountDownTimeRunning = True
                CountDownTimer.Start()
            End If
        Else
            StopAux1Delay()
        End If
    End Sub

    Private Sub StopAux1Delay()
        DelayAux1OffTimer.Stop()
        Aux1Delay_TimerRuning = False
        CountDownTimer.Stop()
        CountDownTimeRunning = False
        CountDownTimeLabel.Text = ""
    End Sub

    ''' <summary>The wait is over: AUX 1 goes to Auto or OFF.</summary>
    Private Sub DelayAux1OffTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayAux1OffTimer.Tick
        StopAux1Delay()
        Aux1DelayOff_TimeUp = True
        WriteClassic1Aux1Mode(If(My.Settings.AutoAux1OFFRadioCheck, 0, 1))
    End Sub

    ''' <summary>Shows the minutes and seconds left before AUX 1 is switched.</summary>
    Private Sub CountDownTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountDownTimer.Tick
        If CountDownTime > 0 Then CountDownTime -= 1
        CountDownTimeLabel.Text = "Aux 1 Off In " & (CountDownTime \ 60) & ":" & (CountDownTime Mod 60).ToString("00")
    End Sub

    ''' <summary>
    ''' Writes Classic 1's AUX 1 mode (0 Off, 1 Auto, 2 On) into register 4165 the way the Device
    ''' Control dialog does, keeping the register's other bits. Returns the value the Classic then
    ''' holds, or -1.
    ''' </summary>
    Private Function WriteClassic1Aux1Mode(ByVal Mode As Integer) As Integer
        Dim NewValue As Integer = (ReturnedRegisters1(63) And &HFF3F) Or (Mode << 6)
        If ConnectClassicDll(My.Settings.Classic1IP, My.Settings.Classic1Port) <> 1 Then Return -1
        If SetWritePasWrdClassic(CStr(My.Settings.Classic1Ser)) <> 1 Then Return -1
        Dim Result As Integer = writeC16StringRegister(4165, CStr(NewValue))
        DisconnectClassic()
        If Result <> -1 Then ReturnedRegisters1(63) = CUShort(Result And &HFFFF)
        Return Result
    End Function

    ''' <summary>
    ''' FX charging by battery volts (each hub poll): below AutoChargeStartVolts, with AC in, the
    ''' charger is turned on; above AutoChargeStopVolts it is held on for AutoChargeTime minutes
    ''' and then turned off. Volts back under the stop value stop the hold.
    ''' </summary>
    Private Sub AutoCharge_CheckIf()
        IsAC_Present = Val(ObDataVACIN.Text) > 0
        If ObBatV < My.Settings.AutoChargeStartVolts Then
            StopChargeTimer()
            If Not ChargOffOn And IsAC_Present Then ChargOffOn = (Charge_Mode_Change(3) = 1)
        ElseIf ObBatV > My.Settings.AutoChargeStopVolts And ChargOffOn Then
            If Not AutoCharge_TimerRuning Then
                AutoCharge_TimeUp = False
                ChargeTimer.Interval = CInt(AutoCharge_Time)
                ChargeTimer.Start()
                AutoCharge_TimerRuning = True
            End If
        Else
            StopChargeTimer()
        End If
    End Sub

    Private Sub StopChargeTimer()
        ChargeTimer.Stop()
        AutoCharge_TimerRuning = False
    End Sub

    ''' <summary>The hold is over: the charger is turned off.</summary>
    Private Sub ChargeTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChargeTimer.Tick
        StopChargeTimer()
        AutoCharge_TimeUp = True
        If Charge_Mode_Change(1) = 1 Then ChargOffOn = False
        AutoChargeOnOffPictureBox.Image = If(ChargOffOn, My.Resources.led_green, My.Resources.led_red)
    End Sub

    ''' <summary>
    ''' Use AC by battery volts (each hub poll): below AutoAcBatVLess (and with AC in, when that is
    ''' asked) for AutoAcUseYesDelay minutes the FX uses AC; above AutoAcBatVMore (and with Classic
    ''' 1 in Float or Resting, when that is asked) for AutoAcUseNoDelay minutes it stops. A
    ''' condition that stops holding stops its timer.
    ''' </summary>
    Private Sub AutoUseAC_CheckIf()
        IsAC_Present = Val(ObDataVACIN.Text) > 0
        Dim State As Integer = ReturnedRegisters1(18) >> 8
        Dim UseAC As Boolean = ObBatV < My.Settings.AutoAcBatVLess And (IsAC_Present Or Not My.Settings.AutoUseAC_ACPresentCheck)
        Dim DropAC As Boolean = ObBatV > My.Settings.AutoAcBatVMore And (State = 0 Or State = 5 Or State = 6 Or Not My.Settings.AutoAcUseIsInFloatCheck)
        If UseAC And UseingAC <> 1 Then
            If Not UseAC_TimerRuning Then
                UseAC_DelayTimeUp = False
                UseAC_Timer1.Interval = CInt(UseAC_UpdateTime)
                UseAC_Timer1.Start()
                UseAC_TimerRuning = True
            End If
        Else
            UseAC_Timer1.Stop()
            UseAC_TimerRuning = False
        End If
        If DropAC And UseingAC = 1 Then
            If Not NotUseAC_TimerRuning Then
                NotUseAC_DelayTimeUp = False
                NotUseAC_Timer2.Interval = CInt(NotUseAC_UpdateTime)
                NotUseAC_Timer2.Start()
                NotUseAC_TimerRuning = True
            End If
        Else
            NotUseAC_Timer2.Stop()
            NotUseAC_TimerRuning = False
        End If
    End Sub

    ''' <summary>The use-AC wait is over: the FX uses AC.</summary>
    Private Sub UseAC_Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAC_Timer1.Tick
        UseAC_Timer1.Stop()
        UseAC_TimerRuning = False
        UseAC_DelayTimeUp = True
        If Use_AC_Mode_Change(1) = 1 Then UseingAC = 1
        AutoAcStatePictureBox.Image = If(UseingAC = 1, My.Resources.led_green, My.Resources.led_red)
    End Sub

    ''' <summary>The drop-AC wait is over: the FX stops using AC.</summary>
    Private Sub NotUseAC_Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotUseAC_Timer2.Tick
        NotUseAC_Timer2.Stop()
        NotUseAC_TimerRuning = False
        NotUseAC_DelayTimeUp = True
        If Use_AC_Mode_Change(2) = 1 Then UseingAC = 2
        AutoAcStatePictureBox.Image = If(UseingAC = 1, My.Resources.led_green, My.Resources.led_red)
    End Sub

End Class
