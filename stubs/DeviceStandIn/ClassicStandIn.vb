' Part of the device stand-ins (stubs/): a Classic charge controller with a WhizBang Jr.
' Registers are kept by PDU address (the manual's register number less 1).
'   4101 model (low byte 150), 4115 battery V x10, 4116 PV V x10, 4117 battery A x10,
'   4118 kWh day x10, 4119 watts, 4120 charge state (high byte), 4125 Ah day, 4127 lifetime kWh x10,
'   4130 bits 14/15 AUX 1/2 on, 4132 battery temperature C x10, 4138 float seconds,
'   4165 AUX 1/2 functions, 4354 clear logs (1 daily logs, 2 lifetime totals),
'   4361-4380 WbJr: 4368/4369 net Ah low/high word, 4370 shunt A x10 signed.
' Registers 4101-4400 all read (0 when not set above). Writes are refused (exception 4)
' until the password is written to 20491 (low word) and 20492 (high word) on the same
' connection; a wrong password locks again.
Public Class ClassicStandIn
    Inherits ModbusServer

    Public Password As Integer = 12345
    ''' <summary>The last code written to register 4354, 0 before any.</summary>
    Public LogsCleared As Integer
    Private Unlocked As Boolean
    Private PasswordLow As Integer

    Public Sub New(ByVal Port As Integer)
        MyBase.New(Port)
        For Address As Integer = 4100 To 4399
            SetReg(Address, 0)
        Next
        SetReg(4100, &H396)
        SetReg(4114, 523)
        SetReg(4115, 1024)
        SetReg(4116, 125)
        SetReg(4117, 34)
        SetReg(4118, 654)
        SetReg(4119, &H500)
        SetReg(4124, 45)
        SetReg(4126, 1234)
        SetReg(4129, &H4000)
        SetReg(4131, 253)
        SetReg(4137, 125)
        SetReg(4164, &H41)
        For Address As Integer = 4360 To 4379
            SetReg(Address, 0)
        Next
        SetReg(4367, 5)
        SetReg(4368, 1)
        SetReg(4369, &HFF83)
        SetReg(20490, 0)
        SetReg(20491, 0)
    End Sub

    Protected Overrides Sub OnConnect()
        Unlocked = False
    End Sub

    Protected Overrides Function OnWrite(ByVal Address As Integer, ByVal Value As UShort) As Boolean
        If Address = 20490 Then
            PasswordLow = Value
            Return True
        End If
        If Address = 20491 Then
            Unlocked = (CLng(Value) * 65536 + PasswordLow = Password)
            Return True
        End If
        If Not Unlocked Or Not Registers.ContainsKey(Address) Then Return False
        If Address = 4353 Then
            LogsCleared = Value
            If Value = 1 Then
                SetReg(4117, 0)
                SetReg(4124, 0)
            ElseIf Value = 2 Then
                SetReg(4126, 0)
            End If
            Return True
        End If
        Return MyBase.OnWrite(Address, Value)
    End Function

End Class
