Imports Modbus.Device
Imports System.Threading
Imports System.IO.Ports

Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs one polling cycle. It reads Classic 1 from the saved settings and fills its panel,
    ''' then hands off to UpdateOptionalUnits for the AXS, Classic 2, Classic 3 and the combined
    ''' totals.
    ''' </summary>
    Public Sub Clasic1UpDate()
        ' Yellow marks a poll in progress. It becomes blue only on success, so a failed unit stays
        ' yellow.
        ConectLedBox1.Image = My.Resources.led_yellow
        ' All three watt totals are zeroed before any poll. A disabled or failed unit then adds 0
        ' to the combined total in UpdateOptionalUnits, rather than a value left over from an
        ' earlier cycle.
        TWatts1 = 0
        TWatts2 = 0
        TWatts3 = 0

        Classic1_Ip = My.Settings.Classic1IP
        Classic1_Port = My.Settings.Classic1Port
        C1Con_TimeOut = My.Settings.C1ConTimeOut
        ExceptionMessage1 = ""
        ExceptionMessage2 = ""
        ExceptionMessage3 = ""
        ExceptionMessageOb = ""
        ' The error label is cleared once here, at the start of the cycle. Each later unit appends
        ' to it, so this clear must come before any poll.
        ExceptionMessageTextLabel.Text = ""
        '----------- Let Grab The WB New Classic Unit Data ---------------
        GetClassic1Data()
        '-------------- Toke Care Of some Common Place Holder and Common Info ----------------
        If ReturnedRegisters1.Length = 151 Or ReturnedRegisters1.Length = 0 Then
            ExceptionMessageTextLabel.Text = ExceptionMessage1
            ErrorPicture_Box1.Visible = True
            ' Exit Sub comes after UpdateOptionalUnits so that Classic 1's values are not read
            ' from a failed array.
            UpdateOptionalUnits()
            Exit Sub
        Else
            ExceptionMessage1 = ""
            '---------------- Get the Relay Settings ------------------------
            Dim TempDec1, TempDec5 As Decimal
            Dim Clas1_ValShife As UInt32
            Dim FloatTime As String
            Dim ChargState As String

            ' Only the high byte of register 18 goes to ChargeState. For example, 0x0403 >> 8
            ' gives 4, and the low byte is dropped.
            TempDec1 = (ReturnedRegisters1(18) >> 8)
            ChargState = ChargeState(TempDec1)   'Convert To String
            ChargeStateLabel.Text = ChargState

            '----------- Get Battery Voltage Data  ---------------
            TempDec1 = ReturnedRegisters1(13)
            ' Voltage and current registers are in tenths, so 523 displays as 52.3 V.
            TempDec1 = TempDec1 / 10
            BatVoltLabel.Text = TempDec1 & " V"

            '------------  Update the Classic AUG1LedBox1 Status  
            Clas1_ValShife = ReturnedRegisters1(28)
            ' Shifting the 32-bit copy left 17 and then right 31 keeps only bit 14 of register 28,
            ' so the result is always 0 or 1. For example, 0x4000 << 17 gives 0x80000000, and >>
            ' 31 gives 1. This depends on the variable being UInt32, which makes the right shift
            ' unsigned.
            Clas1_ValShife = Clas1_ValShife << 17
            Clas1_ValShife = Clas1_ValShife >> 31
            If Clas1_ValShife = 1 Then
                AUG1LedBox.Image = My.Resources.led_green
            Else
                AUG1LedBox.Image = My.Resources.led_red
            End If
            '------------  Update the Classic AUX2LedBox Status  
            Clas1_ValShife = ReturnedRegisters1(28)
            ' Shifting left 16 and then right 31 keeps only bit 15 of register 28. A register
            ' value of 0x8000 gives 1, and 0x7FFF gives 0.
            Clas1_ValShife = Clas1_ValShife << 16
            Clas1_ValShife = Clas1_ValShife >> 31
            If Clas1_ValShife = 1 Then
                AUX2LedBox.Image = My.Resources.led_green
            Else
                AUX2LedBox.Image = My.Resources.led_red
            End If

            '------------ Get Watts Bar JR Amps Server 1  -----------------------
            If My.Settings.CL1WbJrInst = True Then
                ' The Watts Bar JR value goes through ToShort before the tenth scaling. It is also
                ' kept in WbJrAmps for use outside this method.
                TempDec1 = ToShort(ReturnedRegistersWBJR1(9))
                WbJrAmps = TempDec1
                TempDec5 = TempDec1 / 10
                C1DataWbAmp.Text = TempDec5 & " A"

                Dim CvHm1 As UInt32 = ReturnedRegistersWBJR1(8)
                Dim CvHl1 As UInt32 = ReturnedRegistersWBJR1(7)
                ' Register 8 is the high word and register 7 the low word of one 32-bit value. For
                ' example, high 1 and low 5 give 65541 before ToInteger.
                CvHm1 = (CvHm1 << 16) + CvHl1
                TempDec1 = ToInteger(CvHm1)
                C1DataWbNet.Text = TempDec1 & " Ah"
            End If
            '-------------- Toke Care Of some Common Place Holder Values ----------------
            '----------- Get Volts In Data For Classic 1  ---------------
            TempDec1 = ReturnedRegisters1(14)
            TempDec1 = TempDec1 / 10
            C1L1.Text = "Volts In"
            C1Data1.Text = TempDec1 & " V"
            '----------- Get Ago Watts Data  ---------------
            TempDec1 = ReturnedRegisters1(17)
            ' TWatts1 is kept in a field rather than a local, because UpdateOptionalUnits adds it to
            ' the other units' watts after they are polled.
            TWatts1 = TempDec1
            C1L2.Text = "Watts"
            C1Data2.Text = TWatts1 & " W"
            '----------- Get Amp Data  ---------------
            TempDec1 = ReturnedRegisters1(15)
            TempDec1 = TempDec1 / 10
            C1L3.Text = "Amps Out"
            C1Data3.Text = TempDec1 & " A"
            '----------- Get KWH Day Data  ---------------
            TempDec1 = ReturnedRegisters1(16)
            TempDec1 = TempDec1 / 10
            C1L4.Text = "KWH Day"
            C1Data4.Text = TempDec1 & " Kwh"
            '----------- Get AH Day Data  ---------------
            TempDec1 = ReturnedRegisters1(23)
            C1L5.Text = "AH Day"
            C1Data5.Text = TempDec1 & " Ah"
            '----------- Get Float Time Data  ---------------
            TempDec1 = ReturnedRegisters1(36)
            ' Int truncates toward negative infinity, so the raw value 125 divided by 60 shows as
            ' 2 m, not 2.08.
            FloatTime = Int((TempDec1) / 60)
            C1L6.Text = "Float T"
            C1Data6.Text = FloatTime & " m"
            '----------- Get Temp Data  Conv F = C * 9/5 + 32  
            TempDec1 = ReturnedRegisters1(30)
            ' Register 30 is in tenths of a degree Celsius. For example, 253 becomes 25.3 C and
            ' 77.54 F, and then rounds to 77.5 F.
            TempDec1 = (((TempDec1 / 10) * 9) / 5) + 32
            TempDec5 = Math.Round(TempDec1, 1)
            C1Data7.Text = TempDec5 & " F"

            '--------------- Show the Name & Time Last talked To 
            If Classic1GroupBox.Width >= 150 Then
                Classic1GroupBox.Text = Classic1_Name & "   IP :  " & Classic1_Ip & ":" & Classic1_Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                Classic1GroupBox.Text = Classic1_Name
            End If
            '--------------- Set the Application Name Bar 
            Me.Text = "Classic / AXS Status Monitor   BAT : " & BatVoltLabel.Text & "  Status : " & ChargeStateLabel.Text
            '---------------- Set Last Connet 1 Led Indicator --------------------------
            If ExceptionMessage1 = "" Then
                ConectLedBox1.Image = My.Resources.led_blue
            Else
                ErrorPicture_Box1.Visible = True
                ExceptionMessageTextLabel.Text = ExceptionMessage1
            End If
            '--------------- Show if Auto update AUX 1  
            If My.Settings.AutoUseC1Aux1RadioCheck Then
                AutoAux1_CheckIf()
            End If
            UpdateOptionalUnits()
        End If
    End Sub

    ''' <summary>
    ''' The poll's AXS part: yellow, GetAXSData, then blue or its message appended to the error
    ''' label; the empty LED when no hub is set up.
    ''' </summary>
    Private Sub UpdateAxsUnit()
        '-------------------- Tke Care of the ABSX --------------------------
        If My.Settings.AddOutbackAXSCheckBox = True Then

            ConectLedBoxOb.Image = My.Resources.led_yellow
            ExceptionMessageOb = ""
            GetAXSData()
            If ExceptionMessageOb = "" Then
                ConectLedBoxOb.Image = My.Resources.led_blue
            Else
                ErrorPicture_Box1.Visible = True
                If ExceptionMessageTextLabel.Text = "" Then
                    ExceptionMessageTextLabel.Text = ExceptionMessageOb
                Else
                    ' The message goes on a new line, so errors from several units stack up in
                    ' poll order rather than overwriting each other.
                    ExceptionMessageTextLabel.Text = ExceptionMessageTextLabel.Text & vbCrLf & ExceptionMessageOb
                End If
            End If

        Else    ' Do Not Look For AXS
            ConectLedBoxOb.Image = My.Resources.led_none
        End If
    End Sub

    ''' <summary>
    ''' UpdateOptionalUnits polls each optional unit in a fixed order: AXS, Classic 2, then
    ''' Classic 3. Each enabled unit follows the same pattern of yellow, poll, then blue or an
    ''' appended error line. A disabled unit gets the empty LED image.
    ''' </summary>
    Private Sub UpdateOptionalUnits()
        UpdateAxsUnit()
        '-------------------- Done With the AXS --------------------------
        '-------------------- Tke Care of the second Classic --------------------------
        If My.Settings.AddSecondClassic_Check Then
            ConectLedBox2.Image = My.Resources.led_yellow
            ExceptionMessage2 = ""
            Clasic2UpDate()
            If ExceptionMessage2 = "" Then
                ConectLedBox2.Image = My.Resources.led_blue
            Else
                ErrorPicture_Box1.Visible = True
                If ExceptionMessageTextLabel.Text = "" Then
                    ExceptionMessageTextLabel.Text = ExceptionMessage2
                Else
                    ExceptionMessageTextLabel.Text = ExceptionMessageTextLabel.Text & vbCrLf & ExceptionMessage2
                End If
            End If
        Else    ' Do Not Look For Classic 2
            ConectLedBox2.Image = My.Resources.led_none
            ExceptionMessage3 = ""
        End If
        '------------------ Tke Care of the Third Classic --------------------------
        If My.Settings.AddThirdClassic_Check Then
            ConectLedBox3.Image = My.Resources.led_yellow
            ExceptionMessage3 = ""
            Clasic3UpDate()
            If ExceptionMessage3 = "" Then
                ConectLedBox3.Image = My.Resources.led_blue
            Else
                ErrorPicture_Box1.Visible = True
                If ExceptionMessageTextLabel.Text = "" Then
                    ExceptionMessageTextLabel.Text = ExceptionMessage3
                Else
                    ExceptionMessageTextLabel.Text = ExceptionMessageTextLabel.Text & vbCrLf & ExceptionMessage3
                End If
            End If
        Else    ' Do Not Look For Classic 3
            ConectLedBox3.Image = My.Resources.led_none
            ExceptionMessage3 = ""
        End If

        '------------------  Watts Data This is a Total Outbuck 
        C1Data8.Text = (TWatts1 + TWatts2 + TWatts3) & "W"
        '----------------- Which Picture Do we should see 
        If ExceptionMessageTextLabel.Text = "" Then
            ErrorPicture_Box1.Visible = False
        Else
            ErrorPicture_Box1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This fills the Classic 2 panel from the ReturnedRegisters2 array that GetClassic2Data leaves
    ''' behind. A read of length 151 or 0 shows the error picture and leaves the panel unchanged.
    ''' </summary>
    Private Sub Clasic2UpDate()

        Classic2_Ip = My.Settings.Classic2IP
        Classic2_Port = My.Settings.Classic2Port
        C2Con_TimeOut = My.Settings.C2ConTimeOut
        Dim TempDec2 As Decimal
        '----------- Let Grab Classic 2 Data ---------------
        GetClassic2Data()
        '-------------- Toke Care Of some Common Place Holder and Common Info ----------------
        If ReturnedRegisters2.Length = 151 Or ReturnedRegisters2.Length = 0 Then
            ErrorPicture_Box1.Visible = True
            Exit Sub
        Else
            ' A 150-entry array passes the failure check but fails this guard. In that case the
            ' values keep what they showed before, while the group box title and time still
            ' refresh.
            If ReturnedRegisters2.Length <= 149 Then
                '---------------- Get the Relay Settings ------------------------
                Dim TempDec3 As Decimal
                Dim Classic2_ValShife As UInt32
                Dim FloatTime As String
                Dim ChargState As String

                TempDec2 = (ReturnedRegisters2(18) >> 8)
                ChargState = ChargeState(TempDec2)   'Convert To String
                C2DataChrState.Text = ChargState
                '----------- Get Battery Voltage Data  ---------------
                TempDec2 = ReturnedRegisters2(13)
                TempDec2 = TempDec2 / 10
                C2DatBatVolt.Text = TempDec2 & " V"
                C2LBatv.Text = "Battery"

                '------------  Update the Classic 2 AUX 1 LedBox Status  
                Classic2_ValShife = ReturnedRegisters2(28)
                Classic2_ValShife = Classic2_ValShife << 17
                Classic2_ValShife = Classic2_ValShife >> 31
                If Classic2_ValShife = 1 Then
                    AUX1LedRedC2Box.Image = My.Resources.led_green
                Else
                    AUX1LedRedC2Box.Image = My.Resources.led_red
                End If

                Classic2_ValShife = ReturnedRegisters2(28)
                Classic2_ValShife = Classic2_ValShife << 16
                Classic2_ValShife = Classic2_ValShife >> 31
                If Classic2_ValShife = 1 Then
                    AUX2LedRedC2Box.Image = My.Resources.led_green
                Else
                    AUX2LedRedC2Box.Image = My.Resources.led_red
                End If

                If My.Settings.CL2WbJrInst = True Then
                    '------------ Get Watts Bar JR Amps Server 2  -----------------------
                    TempDec2 = ToShort(ReturnedRegistersWBJR2(9))
                    TempDec3 = TempDec2 / 10
                    C2Data0Wb.Text = TempDec3 & " A"
                End If
                '-------------- Toke Care Of some Common Place Holder Values ----------------
                '----------- Get Volts In Data For Classic 2  ---------------
                TempDec2 = ReturnedRegisters2(14)
                TempDec2 = TempDec2 / 10
                C2L1.Text = "Volts In"
                C2Data1.Text = TempDec2 & " V"
                '----------- Get Ago Watts Data  ---------------
                TempDec2 = ReturnedRegisters2(17)
                ' TWatts2 is stored for the combined total in UpdateOptionalUnits.
                TWatts2 = TempDec2
                C2L2.Text = "Watts"
                C2Data2.Text = TWatts2 & " W"
                '----------- Get Amp Data  ---------------
                TempDec2 = ReturnedRegisters2(15)
                TempDec2 = TempDec2 / 10
                C2L3.Text = "Amps Out"
                C2Data3.Text = TempDec2 & " A"
                '----------- Get KWH Day Data  ---------------
                TempDec2 = ReturnedRegisters2(16)
                TempDec2 = TempDec2 / 10
                C2L4.Text = "KWH Day"
                C2Data4.Text = TempDec2 & " Kwh"
                '----------- Get AH Day Data  ---------------
                TempDec2 = ReturnedRegisters2(23)
                C2L5.Text = "AH Day"
                C2Data5.Text = TempDec2 & " Ah"
                '----------- Get Float Time Data  ---------------
                TempDec2 = ReturnedRegisters2(36)
                FloatTime = Int((TempDec2) / 60)
                C2L6.Text = "Float T"
                C2Data6.Text = FloatTime & " m"
                '----------- Get Temp Data  Conv F = C * 9/5 + 32  
                TempDec2 = ReturnedRegisters2(30)
                TempDec2 = (((TempDec2 / 10) * 9) / 5) + 32
                TempDec3 = Math.Round(TempDec2, 1)
                C2L7.Text = "Temp"
                C2Data7.Text = TempDec3 & " F"
            End If
            '--------------- Show the Name & Time Last talked To 
            If Classic2GroupBox.Width >= 150 Then
                Classic2GroupBox.Text = My.Settings.Classic2Name & "   IP :  " & My.Settings.Classic2IP & ":" & My.Settings.Classic2Port & "  , " & TimeOfDay.ToShortTimeString
            Else
                Classic2GroupBox.Text = My.Settings.Classic2Name
            End If
        End If
    End Sub

    ''' <summary>
    ''' This fills the Classic 3 panel from the ReturnedRegisters3 array that GetClassic3Data leaves
    ''' behind.
    ''' </summary>
    Private Sub Clasic3UpDate()

        Classic3_Ip = My.Settings.Classic3IP
        Classic3_Port = My.Settings.Classic3Port
        C3Con_TimeOut = My.Settings.C3ConTimeOut
        '----------- Let Grab Classic 3 Data ---------------
        GetClassic3Data()
        '-------------- Toke Care Of some Common Place Holder and Common Info ----------------
        If ReturnedRegisters3.Length <= 149 Then
            '---------------- Get the Relay Settings ------------------------
            Dim TempDec3, TempDec5 As Decimal
            Dim Classic3ValShife As UInt32
            Dim FloatTime As String
            Dim ChargState As String

            TempDec3 = (ReturnedRegisters3(18) >> 8)
            ChargState = ChargeState(TempDec3)   'Convert To String
            C3DataChrState.Text = ChargState
            '----------- Get Battery Voltage Data  ---------------
            TempDec3 = ReturnedRegisters3(13)
            TempDec3 = TempDec3 / 10
            C3DatBatVolt.Text = TempDec3 & " V"
            C3LBatv.Text = "Battery"
            '------------  Update the Classic 3 AUX 1 LedBox Status  
            Classic3ValShife = ReturnedRegisters3(28)
            Classic3ValShife = Classic3ValShife << 17
            Classic3ValShife = Classic3ValShife >> 31
            If Classic3ValShife = 1 Then
                AUX1LedRedC3Box.Image = My.Resources.led_green
            Else
                AUX1LedRedC3Box.Image = My.Resources.led_red
            End If
            Classic3ValShife = ReturnedRegisters3(28)
            Classic3ValShife = Classic3ValShife << 16
            Classic3ValShife = Classic3ValShife >> 31
            If Classic3ValShife = 1 Then
                AUX2LedRedC3Box.Image = My.Resources.led_green
            Else
                AUX2LedRedC3Box.Image = My.Resources.led_red
            End If
            If My.Settings.CL3WbJrInst = True Then

                '------------ Get Watts Bar JR Amps Server 3  -----------------------
                TempDec3 = ToShort(ReturnedRegistersWBJR3(9))
                TempDec5 = TempDec3 / 10
                C3Data0Wb.Text = TempDec5 & " A"
            End If
            '-------------- Toke Care Of some Common Place Holder Values ----------------
            '----------- Get Volts In Data For Classic 3  ---------------
            TempDec3 = ReturnedRegisters3(14)
            TempDec3 = TempDec3 / 10
            C3L1.Text = "Volts In"
            C3Data1.Text = TempDec3 & " V"
            '----------- Get Ago Watts Data  ---------------
            TempDec3 = ReturnedRegisters3(17)
            ' TWatts3 is stored for the combined total in UpdateOptionalUnits.
            TWatts3 = TempDec3
            C3L2.Text = "Watts"
            C3Data2.Text = TWatts3 & " W"
            '----------- Get Amp Data  ---------------
            TempDec3 = ReturnedRegisters3(15)
            TempDec3 = TempDec3 / 10
            C3L3.Text = "Amps Out"
            C3Data3.Text = TempDec3 & " A"
            '----------- Get KWH Day Data  ---------------
            TempDec3 = ReturnedRegisters3(16)
            TempDec3 = TempDec3 / 10
            C3L4.Text = "KWH Day"
            C3Data4.Text = TempDec3 & " Kwh"
            '----------- Get AH Day Data  ---------------
            TempDec3 = ReturnedRegisters3(23)
            C3L5.Text = "AH Day"
            C3Data5.Text = TempDec3 & " Ah"
            '----------- Get Float Time Data  ---------------
            TempDec3 = ReturnedRegisters3(36)
            FloatTime = Int((TempDec3) / 60)
            C3L6.Text = "Float T"
            C3Data6.Text = FloatTime & " m"
            '----------- Get Temp Data  Conv F = C * 9/5 + 32  
            TempDec3 = ReturnedRegisters3(30)
            TempDec3 = (((TempDec3 / 10) * 9) / 5) + 32
            TempDec5 = Math.Round(TempDec3, 1)
            C3L7.Text = "Temp"
            C3Data7.Text = TempDec5 & " F"


        End If
        '--------------- Show the Name & Time Last talked To 
        If Classic3GroupBox.Width >= 150 Then
            Classic3GroupBox.Text = My.Settings.Classic3Name & "   IP :  " & My.Settings.Classic3IP & ":" & My.Settings.Classic3Port & "  , " & TimeOfDay.ToShortTimeString
        Else
            Classic3GroupBox.Text = My.Settings.Classic3Name
        End If

    End Sub

    ''' <summary>
    ''' On close, this saves the window bounds and settings first, and then disconnects the AXS if
    ''' it is connected.
    ''' </summary>
    Private Sub main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '- Save all settings.

        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.MyMainFormSize = Me.Size
            My.Settings.MyMainFormLocation = Me.Location
        End If

        '--------------- Saving on Closeing ----------------
        My.Settings.Save()
        '--------------- Say Goodbye AXS Disconnect ---------------------
        If mainAXSconnected = True Then
            Try
                ' The flag is cleared only after DisconnectAXS returns without throwing.
                DisconnectAXS()  ' Goodby AXS  
                mainAXSconnected = False
            Catch ex As Exception
                ExceptionMessageAXS = "Error Disconnect AXS "
                MyDialogBoxForm.MyDialogBoxMsg = "Disconnect Error Occurred" & Chr(13) & "ErrorCode: " & ex.Message
                MyDialogBoxForm.MyDialogBoxType = 3
                MyDialogBoxForm.ShowDialog()
                ' e.Cancel is never set, so the form still closes after the error dialog is
                ' dismissed.
                Exit Sub
            End Try
        End If

    End Sub
End Class
