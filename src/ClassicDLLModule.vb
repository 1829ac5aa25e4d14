''' <summary>
''' Field access to a Classic over Modbus TCP: connect, unlock, write registers, and read the
''' fields of the data tables window.
''' </summary>
Module ClassicDLLModule

    Public ClassicDllErrorText As String = ""

    ''' <summary>One row of a Classic data table.</summary>
    Public Structure ClassicField
        Public fieldID As Integer
        Public Value As String
        Public FieldSuffix As String
        Public MasterFieldNum As Integer
        Public FieldName As String
        Public Write As String
        Public RawData As Object
        Public BlockNum As Integer
        Public MbusFAdd As Integer
    End Structure

    Public C1aryfieldsDataFields(24) As ClassicField
    Public C2aryfieldsDataFields(24) As ClassicField
    Public C3aryfieldsDataFields(24) As ClassicField

    ''' <summary>
    ''' The fields of the data tables, one row each: block, field name, the manual's register
    ''' number, suffix, scale and writable (1). A numeric scale divides the register read as a
    ''' signed 16-bit value; "Lo" and "Hi" take its low or high byte, "State" the charge state in
    ''' its high byte, "Hex" shows it in hex, "Long" joins it (low word) and the next register
    ''' (high word) as a signed 32-bit value, "MAC" shows it and the next two registers as a MAC
    ''' address. A field's number is its row number counted from 1. Block 3 rows 0-6 are written
    ''' by field number, rows 7-23 by register, and its last row clears the logs.
    ''' </summary>
    Private ReadOnly CFieldTable As Object(,) = {
        {1, "Classic Model", 4101, "", "Lo", 0},
        {1, "PCB Revision", 4101, "", "Hi", 0},
        {1, "Firmware Build Year", 4102, "", 1, 0},
        {1, "Firmware Build Month", 4103, "", "Hi", 0},
        {1, "Firmware Build Day", 4103, "", "Lo", 0},
        {1, "Info Flags", 4104, "", "Hex", 0},
        {1, "MAC Address", 4106, "", "MAC", 0},
        {1, "Unit ID", 4110, "", "Long", 0},
        {1, "Software Revision", 4112, "", 1, 0},
        {1, "Nominal Battery Volts", 4113, "V", 1, 0},
        {1, "Modbus Unit ID", 4114, "", 1, 0},
        {1, "Highest Input Volts", 4123, "V", 10, 0},
        {1, "Hours Of Operation", 4135, "h", "Long", 0},
        {1, "WbJr Firmware Revision", 4361, "", 1, 0},
        {1, "WbJr Info Flags", 4362, "", "Hex", 0},
        {2, "Battery Volts", 4115, "V", 10, 0},
        {2, "PV Input Volts", 4116, "V", 10, 0},
        {2, "Battery Amps", 4117, "A", 10, 0},
        {2, "Energy Today", 4118, "kWh", 10, 0},
        {2, "Output Watts", 4119, "W", 1, 0},
        {2, "Charge State", 4120, "", "State", 0},
        {2, "PV Input Amps", 4121, "A", 10, 0},
        {2, "PV Voc Last Measured", 4122, "V", 10, 0},
        {2, "Target Battery Volts", 4124, "V", 10, 0},
        {2, "Amp Hours Today", 4125, "Ah", 1, 0},
        {2, "Lifetime Energy", 4127, "kWh", 10, 0},
        {2, "Lifetime Amp Hours", 4128, "Ah", "Long", 0},
        {2, "Status Flags (Aux 1/2 On: Bits 14/15)", 4130, "", "Hex", 0},
        {2, "Battery Temperature", 4132, "C", 10, 0},
        {2, "FET Temperature", 4133, "C", 10, 0},
        {2, "PCB Temperature", 4134, "C", 10, 0},
        {2, "Float Time Today", 4138, "s", 1, 0},
        {2, "Absorb Time Remaining", 4139, "s", 1, 0},
        {2, "Equalize Time Remaining", 4143, "s", 1, 0},
        {2, "Reason For Resting", 4275, "", 1, 0},
        {2, "WbJr Net Amp Hours", 4368, "Ah", "Long", 0},
        {2, "WbJr Shunt Amps", 4370, "A", 10, 0},
        {2, "WbJr State Of Charge", 4373, "%", 1, 0},
        {3, "Absorb Volts", 4149, "V", 10, 1},
        {3, "Float Volts", 4150, "V", 10, 1},
        {3, "Equalize Volts", 4151, "V", 10, 1},
        {3, "Absorb Time", 4154, "s", 1, 1},
        {3, "Equalize Time", 4162, "s", 1, 1},
        {3, "Battery Current Limit", 4148, "A", 10, 1},
        {3, "Temperature Compensation", 4155, "mV/C", 10, 1},
        {3, "Aux 1/2 Function", 4165, "", "Hex", 1},
        {3, "Aux 1 Volts On", 4166, "V", 10, 1},
        {3, "Aux 1 Volts Off", 4167, "V", 10, 1},
        {3, "Aux 1 Delay On", 4168, "s", 1, 1},
        {3, "Aux 1 Delay Off", 4169, "s", 1, 1},
        {3, "Aux 1 Hold Time", 4170, "s", 1, 1},
        {3, "Aux 2 Volts On", 4171, "V", 10, 1},
        {3, "Aux 2 Volts Off", 4172, "V", 10, 1},
        {3, "Aux 2 Delay On", 4173, "s", 1, 1},
        {3, "Aux 2 Delay Off", 4174, "s", 1, 1},
        {3, "Aux 2 Hold Time", 4175, "s", 1, 1},
        {3, "Aux 1 PWM Volts", 4176, "V", 10, 1},
        {3, "Aux 2 PWM Volts", 4177, "V", 10, 1},
        {3, "Equalize Interval", 4163, "days", 1, 1},
        {3, "Rebulk Volts", 4153, "V", 10, 1},
        {3, "Minimum Absorb Time", 4156, "s", 1, 1},
        {3, "Maximum Absorb Time", 4157, "s", 1, 1},
        {3, "Clear Logs 4354", 4354, "", 1, 1}}

    Private Client As TcpClient
    Private Master As ModbusIpMaster
    Private LastError As String = ""
    ''' <summary>Table row of the field GetCFieldByBlock read last, -1 for none.</summary>
    Private LastRow As Integer = -1
    Private LastRaw As Integer = 9999

    ''' <summary>
    ''' Connects and reads the model (low byte of register 4101); the connection stays open until
    ''' DisconnectClassic. Returns the model, -1 when the connection failed, -2 when the device
    ''' answers but is no Classic 150, 200 or 250, -3 when reading register 4101 failed.
    ''' </summary>
    Public Function ConnectToClassic(ByVal Ip As String, ByVal Port As Integer) As Integer
        Dim Model As Integer
        DisconnectClassic()
        LastError = ""
        Try
            Client = New TcpClient()
            Client.ReceiveTimeout = 5000
            Client.Connect(Ip, Port)
            Master = ModbusIpMaster.CreateIp(Client)
        Catch ex As Exception
            LastError = "Connection to " & Ip & ":" & Port & " failed: " & ex.Message
            DisconnectClassic()
            Return -1
        End Try
        Try
            Model = Master.ReadHoldingRegisters(4100, 1)(0) And &HFF
        Catch ex As Exception
            LastError = "Reading register 4101 failed: " & ex.Message
            DisconnectClassic()
            Return -3
        End Try
        If Model <> 150 And Model <> 200 And Model <> 250 Then
            LastError = "No Classic at " & Ip & ":" & Port & ", register 4101 gives model " & Model
            DisconnectClassic()
            Return -2
        End If
        Return Model
    End Function

    ''' <summary>Closes the connection; does nothing when none is open.</summary>
    Public Sub DisconnectClassic()
        If Client IsNot Nothing Then Client.Close()
        Client = Nothing
        Master = Nothing
    End Sub

    ''' <summary>Text of the last failure.</summary>
    Public Function GetLastCProgramError() As String
        Return LastError
    End Function

    ''' <summary>
    ''' Writes the password as a 32-bit number, low word to register 20491 and high word to 20492.
    ''' The Classic does not answer a wrong password, so register 4165 is then written with the
    ''' value it holds: that write is refused while writes are locked. Returns 1 when unlocked,
    ''' else -1.
    ''' </summary>
    Public Function SetWriteLockPassword(ByVal Password As String) As Integer
        Try
            Dim Value As Long = CLng(Password)
            Master.WriteSingleRegister(20490, CUShort(Value And &HFFFF))
            Master.WriteSingleRegister(20491, CUShort((Value >> 16) And &HFFFF))
            Master.WriteSingleRegister(4164, Master.ReadHoldingRegisters(4164, 1)(0))
        Catch ex As Exception
            LastError = "Write unlock with the password failed: " & ex.Message
            Return -1
        End Try
        Return 1
    End Function

    ''' <summary>
    ''' Writes the number in Text as a 16-bit value to the manual's register number, then reads it
    ''' back. Returns the value the device then holds, -1 on failure.
    ''' </summary>
    Public Function writeC16StringRegister(ByVal Register As Integer, ByVal Text As String) As Integer
        Try
            Master.WriteSingleRegister(CUShort(Register - 1), CUShort(CInt(Text) And &HFFFF))
            Return Master.ReadHoldingRegisters(CUShort(Register - 1), 1)(0)
        Catch ex As Exception
            LastError = "Write of " & Text & " to register " & Register & " failed: " & ex.Message
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Writes a field by its number: Text is the value in the field's units (14.6 for 14.6 V) and
    ''' the field's scale turns it into the register value. Returns as writeC16StringRegister.
    ''' </summary>
    Public Function writeCFieldString(ByVal FieldNumber As Integer, ByVal Text As String) As Integer
        Try
            Dim Scale As Object = CFieldTable(FieldNumber - 1, 4)
            If IsNumeric(Scale) Then Text = CStr(CInt(CDbl(Text) * Scale))
            Return writeC16StringRegister(CFieldTable(FieldNumber - 1, 2), Text)
        Catch ex As Exception
            LastError = "Write of " & Text & " to field " & FieldNumber & " failed: " & ex.Message
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Reads the field Field (counted from 0) of Block over the open connection and returns its
    ''' value as text, or "ProgramError". The GetLast... functions then describe this field.
    ''' </summary>
    Public Function GetCFieldByBlock(ByVal Block As Integer, ByVal Field As Integer) As String
        Dim Count As Integer = -1
        Dim Regs As UShort()
        LastRow = -1
        LastRaw = 9999
        For Row As Integer = 0 To CFieldTable.GetUpperBound(0)
            If CFieldTable(Row, 0) = Block Then Count += 1
            If Count = Field Then
                LastRow = Row
                Exit For
            End If
        Next
        If LastRow = -1 Then
            LastError = "No field " & Field & " in block " & Block
            Return "ProgramError"
        End If
        Dim Scale As String = CStr(CFieldTable(LastRow, 4))
        Dim Words As Integer = 1
        If Scale = "Long" Then Words = 2
        If Scale = "MAC" Then Words = 3
        Try
            Regs = Master.ReadHoldingRegisters(CUShort(CFieldTable(LastRow, 2) - 1), CUShort(Words))
        Catch ex As Exception
            LastError = "Reading register " & CFieldTable(LastRow, 2) & " failed: " & ex.Message
            Return "ProgramError"
        End Try
        If Words = 1 Then LastRaw = Regs(0)
        Select Case Scale
            Case "Lo" : Return CStr(Regs(0) And &HFF)
            Case "Hi" : Return CStr(Regs(0) >> 8)
            Case "State" : Return ChargeState(Regs(0) >> 8)
            Case "Hex" : Return "0x" & Hex(Regs(0)).PadLeft(4, "0"c)
            Case "Long" : Return CStr(ToInteger(CUInt(Regs(1)) << 16 Or Regs(0)))
            Case "MAC" : Return String.Join("-", Regs.Select(Function(R) Hex(R).PadLeft(4, "0"c).Insert(2, "-")))
            Case Else : Return CStr(ToShort(Regs(0)) / CInt(Scale))
        End Select
    End Function

    Public Function GetLastCFieldSufx() As String
        If LastRow = -1 Then Return ""
        Return CFieldTable(LastRow, 3)
    End Function

    ''' <summary>The number of the last field, 0 for none.</summary>
    Public Function GetLastCFieldNumber() As Integer
        Return LastRow + 1
    End Function

    Public Function GetLastCFieldName() As String
        If LastRow = -1 Then Return ""
        Return CFieldTable(LastRow, 1)
    End Function

    ''' <summary>1 when the field with this number is writable, else 0.</summary>
    Public Function GetIsCFieldWrite(ByVal FieldNumber As Integer) As Integer
        If FieldNumber < 1 Or FieldNumber > CFieldTable.GetLength(0) Then Return 0
        Return CFieldTable(FieldNumber - 1, 5)
    End Function

    ''' <summary>
    ''' The last field's register value, 9999 when it has none (a field of two or three registers,
    ''' or a failed read).
    ''' </summary>
    Public Function GetRawFieldVal() As Integer
        Return LastRaw
    End Function

    ''' <summary>The last field's register value as text.</summary>
    Public Function GetLastCrawDat() As String
        Return CStr(LastRaw)
    End Function

    ''' <summary>The manual's register number of the last field, 0 for none.</summary>
    Public Function GetLastCModbus() As Integer
        If LastRow = -1 Then Return 0
        Return CFieldTable(LastRow, 2)
    End Function

    Public Function Add(ByVal A As Double, ByVal B As Double) As Double
        Return A + B
    End Function

    ''' <summary>Checks the field table: 1 when blocks 1, 2 and 3 hold 15, 23 and 25 fields, else 0.</summary>
    Public Function TestClassicDll() As Integer
        Dim Count(3) As Integer
        For Row As Integer = 0 To CFieldTable.GetUpperBound(0)
            Count(CFieldTable(Row, 0)) += 1
        Next
        If Count(1) = 15 And Count(2) = 23 And Count(3) = 25 Then Return 1
        Return 0
    End Function

End Module
