' Part of the device stand-ins (stubs/): an Outback AXS hub with an inverter behind it.
' Registers by PDU address: "SunS" (0x5375 0x6E53) at 40000-40001, then from 40002 the block
' list: each block is its device id, its length (the registers after these two) and its
' fields, field n at the block's start + n - 1; device id 65535 with length 0 ends the list.
'   block 1: 1 common (7 fields)
'   block 2: 64110 hub (50 fields), field 48 temperature probe C
'   block 3: the inverter by the layout argument: fx 64113 (24 fields), split 102 (39 fields,
'            two legs), single 101 (32 fields, L and R), none: no inverter block
'   last:    64120 control (70 fields): 11 status bits, 67 use AC (1 yes, 2 no), 68 inverter
'            (1 off, 2 search, 3 on), 70 charger (1 off, 2 auto, 3 on)
' Only 67, 68 and 70 take writes, and only those values (else exception 4). A write changes
' the status bits (bit 0 charger off, 1 charger on or auto, 2 using AC, 3 inverter off,
' 4 search, 5 on, 7 inverter enabled, 8 charger auto, 9 float) and the inverter's use AC field,
' operating state and charger current.
Public Class AxsStandIn
    Inherits ModbusServer

    Private ReadOnly ControlStart As Integer
    Private ReadOnly InverterStart As Integer
    ''' <summary>The inverter's field numbers: use AC, operating state, charger current(s).</summary>
    Private ReadOnly UseAcField, StateField As Integer
    Private ReadOnly ChargerFields As Integer() = {}
    Private ReadOnly ChargerAmps As Integer() = {}

    Public Sub New(ByVal Port As Integer, ByVal Layout As String)
        MyBase.New(Port)
        SetReg(40000, &H5375)
        SetReg(40001, &H6E53)
        Dim Address As Integer = 40002
        Dim Common As Integer = AddBlock(Address, 1, 7)
        SetFields(Common, {3, 2, 4, 310, 5, 1, 6, 4660, 7, 1})
        Dim Hub As Integer = AddBlock(Address, 64110, 50)
        SetFields(Hub, {3, 12, 4, 10, 48, 25})
        Select Case Layout
            Case "fx"
                InverterStart = AddBlock(Address, 64113, 24)
                SetFields(InverterStart, {3, 1, 8, 4, 10, 0, 11, 0, 12, 120, 16, 262, 19, 31, 22, 60, 23, 121})
                UseAcField = 24 : StateField = 13 : ChargerFields = {9} : ChargerAmps = {12}
            Case "split"
                InverterStart = AddBlock(Address, 102, 39)
                SetFields(InverterStart, {3, 1, 8, 3, 12, 120, 15, 2, 19, 120, 25, 512, 29, 30, 32, 32, 38, 240})
                UseAcField = 39 : StateField = 22 : ChargerFields = {9, 16} : ChargerAmps = {6, 5}
            Case "single"
                InverterStart = AddBlock(Address, 101, 32)
                SetFields(InverterStart, {3, 1, 8, 5, 12, 230, 18, 254, 22, 28, 25, 29, 31, 230})
                UseAcField = 32 : StateField = 15 : ChargerFields = {9} : ChargerAmps = {10}
        End Select
        ControlStart = AddBlock(Address, 64120, 70)
        SetFields(ControlStart, {3, 1, 67, 1, 68, 3, 70, 2})
        SetReg(Address, 65535)
        SetReg(Address + 1, 0)
        Update()
    End Sub

    ''' <summary>Sets a field of a block (1-based, as listed) to simulate the device.</summary>
    Public Sub SetField(ByVal Block As Integer, ByVal Field As Integer, ByVal Value As Integer)
        Dim Address As Integer = 40002
        For i As Integer = 1 To Block - 1
            Address += Reg(Address + 1) + 2
        Next
        SetReg(Address + Field - 1, Value)
    End Sub

    ''' <summary>Adds a block of all-zero fields at Address, moves Address past it, returns its start.</summary>
    Private Function AddBlock(ByRef Address As Integer, ByVal DeviceId As Integer, ByVal Fields As Integer) As Integer
        Dim Start As Integer = Address
        For i As Integer = 0 To Fields - 1
            SetReg(Start + i, 0)
        Next
        SetReg(Start, DeviceId)
        SetReg(Start + 1, Fields - 2)
        Address = Start + Fields
        Return Start
    End Function

    ''' <summary>Sets fields from pairs: field number, value.</summary>
    Private Sub SetFields(ByVal Start As Integer, ByVal Pairs As Integer())
        For i As Integer = 0 To Pairs.Length - 1 Step 2
            SetReg(Start + Pairs(i) - 1, Pairs(i + 1))
        Next
    End Sub

    Protected Overrides Function OnWrite(ByVal Address As Integer, ByVal Value As UShort) As Boolean
        Dim Field As Integer = Address - ControlStart + 1
        If Field <> 67 And Field <> 68 And Field <> 70 Then Return False
        If Value < 1 Or Value > If(Field = 67, 2, 3) Then Return False
        SetReg(Address, Value)
        Update()
        Return True
    End Function

    ''' <summary>Recomputes the status bits and the inverter's fields from fields 67, 68 and 70.</summary>
    Private Sub Update()
        Dim UseAc As Boolean = Reg(ControlStart + 66) = 1
        Dim Inverter As Integer = Reg(ControlStart + 67)
        Dim Charger As Integer = Reg(ControlStart + 69)
        Dim Bits As Integer = 0
        If UseAc Then Bits += 4
        If Charger = 1 Then Bits += 1 Else Bits += 2
        If Charger = 2 Then Bits += 256
        If Charger <> 1 And UseAc Then Bits += 512
        If Inverter = 1 Then Bits += 8 Else Bits += 128
        If Inverter = 2 Then Bits += 16
        If Inverter = 3 Then Bits += 32
        SetReg(ControlStart + 10, Bits)
        If InverterStart = 0 Then Return
        ' Operating state: 0 off, 1 search, 2 inverting, 5 float on AC, 7 charger off on AC.
        Dim State As Integer = Inverter - 1
        If UseAc Then State = If(Charger = 1, 7, 5)
        SetReg(InverterStart + StateField - 1, State)
        SetReg(InverterStart + UseAcField - 1, If(UseAc, 1, 0))
        For i As Integer = 0 To ChargerFields.Length - 1
            SetReg(InverterStart + ChargerFields(i) - 1, If(UseAc And Charger <> 1, ChargerAmps(i), 0))
        Next
    End Sub

End Class
