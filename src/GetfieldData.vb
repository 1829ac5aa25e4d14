''' <summary>
''' The hub's block list and the fields of blocks 1 to 10, as read over Modbus TCP.
''' </summary>
Module GetfieldData

    ''' <summary>One entry of the hub's block list.</summary>
    Public Structure AxsBlock
        Public StartAddress As Integer
        Public fieldsInBlock As Integer
        Public DeviceId As Integer
        Public DeviceName As String
        Public EndAddress As Integer
    End Structure

    ''' <summary>One field of a block.</summary>
    Public Structure AxsField
        Public AXSFieldNum As Integer
        Public FieldName As String
        Public Value As String
        Public RawData As Integer
        Public MbusFAdd As Integer
        Public BlockNum As Integer
    End Structure

    Public aryBlockDatafields(9) As AxsBlock
    Public B1aryfieldsDataFields(120) As AxsField
    Public B2aryfieldsDataFields(120) As AxsField
    Public B3aryfieldsDataFields(120) As AxsField
    Public B4aryfieldsDataFields(120) As AxsField
    Public B5aryfieldsDataFields(120) As AxsField
    Public B6aryfieldsDataFields(120) As AxsField
    Public B7aryfieldsDataFields(120) As AxsField
    Public B8aryfieldsDataFields(120) As AxsField
    Public B9aryfieldsDataFields(120) As AxsField
    Public B10aryfieldsDataFields(120) As AxsField

    ''' <summary>
    ''' The block types the program knows: device id (the block's first register), name, and the
    ''' layout code of an inverter block (0 for the others).
    ''' </summary>
    Private ReadOnly BlockTypes(,) As Object = {
        {1, "Common", 0},
        {64110, "AXS Hub", 0},
        {64113, "FX Inverter", 410},
        {102, "Split Phase Inverter", 312},
        {101, "Single Phase Inverter", 277},
        {64120, "Inverter Control", 0}}

    ''' <summary>The device id of the control block (OB_Control_Block).</summary>
    Private Const ControlBlockId As Integer = 64120

    ''' <summary>
    ''' The named fields of each block type: device id (0 = every block), field number, name,
    ''' divisor, unit and flags (S = signed, W = writable). Value = raw / divisor and unit. Fields
    ''' not listed show their raw value as "Field n".
    ''' </summary>
    Private ReadOnly FieldTable(,) As Object = {
        {0, 1, "Block ID", 1, "", ""},
        {0, 2, "Block Length", 1, "", ""},
        {1, 3, "Model Number", 1, "", ""},
        {1, 4, "Firmware Version", 1, "", ""},
        {1, 5, "Serial Number High", 1, "", ""},
        {1, 6, "Serial Number Low", 1, "", ""},
        {1, 7, "Modbus Unit ID", 1, "", ""},
        {64110, 3, "Firmware Version", 1, "", ""},
        {64110, 4, "Number Of Ports", 1, "", ""},
        {64110, 48, "Temperature Probe", 1, "C", "S"},
        {64113, 3, "Port Number", 1, "", ""},
        {64113, 8, "Inverter Output Current", 1, "A", ""},
        {64113, 9, "Charger Current", 1, "A", ""},
        {64113, 10, "Buy Current", 1, "A", ""},
        {64113, 11, "Sell Current", 1, "A", ""},
        {64113, 12, "Output Voltage", 1, "V", ""},
        {64113, 13, "Operating State", 1, "", ""},
        {64113, 14, "Error Flags", 1, "", ""},
        {64113, 15, "Warning Flags", 1, "", ""},
        {64113, 16, "Battery Voltage", 10, "V", ""},
        {64113, 19, "Transformer Temperature", 1, "C", "S"},
        {64113, 22, "AC Input Frequency", 1, "Hz", ""},
        {64113, 23, "AC Input Voltage", 1, "V", ""},
        {64113, 24, "AC Input In Use (1 Yes)", 1, "", ""},
        {102, 3, "Port Number", 1, "", ""},
        {102, 8, "L1 Inverter Output Current", 1, "A", ""},
        {102, 9, "L1 Charger Current", 1, "A", ""},
        {102, 12, "L1 Output Voltage", 1, "V", ""},
        {102, 15, "L2 Inverter Output Current", 1, "A", ""},
        {102, 16, "L2 Charger Current", 1, "A", ""},
        {102, 19, "L2 Output Voltage", 1, "V", ""},
        {102, 22, "Operating State", 1, "", ""},
        {102, 23, "Error Flags", 1, "", ""},
        {102, 24, "Warning Flags", 1, "", ""},
        {102, 25, "Battery Voltage", 10, "V", ""},
        {102, 29, "Left Transformer Temperature", 1, "C", "S"},
        {102, 32, "Right Transformer Temperature", 1, "C", "S"},
        {102, 38, "AC Input Voltage", 1, "V", ""},
        {102, 39, "AC Input In Use (1 Yes)", 1, "", ""},
        {101, 3, "Port Number", 1, "", ""},
        {101, 8, "Inverter Output Current", 1, "A", ""},
        {101, 9, "Charger Current", 1, "A", ""},
        {101, 12, "Output Voltage", 1, "V", ""},
        {101, 15, "Operating State", 1, "", ""},
        {101, 16, "Error Flags", 1, "", ""},
        {101, 17, "Warning Flags", 1, "", ""},
        {101, 18, "Battery Voltage", 10, "V", ""},
        {101, 22, "Left Transformer Temperature", 1, "C", "S"},
        {101, 25, "Right Transformer Temperature", 1, "C", "S"},
        {101, 31, "AC Input Voltage", 1, "V", ""},
        {101, 32, "AC Input In Use (1 Yes)", 1, "", ""},
        {64120, 3, "Port Number", 1, "", ""},
        {64120, 11, "Inverter Status Bits", 1, "", ""},
        {64120, 67, "Use AC (1 Yes, 2 No)", 1, "", "W"},
        {64120, 68, "Inverter Mode (1 Off, 2 Search, 3 On)", 1, "", "W"},
        {64120, 70, "Charger Mode (1 Off, 2 Auto, 3 On)", 1, "", "W"}}

    ''' <summary>The row of FieldTable for a field of a block type, -1 when none names it.</summary>
    Private Function FieldRow(ByVal DeviceId As Integer, ByVal FieldNum As Integer) As Integer
        For Row As Integer = 0 To FieldTable.GetUpperBound(0)
            If (FieldTable(Row, 0) = DeviceId Or FieldTable(Row, 0) = 0) And FieldTable(Row, 1) = FieldNum Then Return Row
        Next
        Return -1
    End Function

    ''' <summary>The FieldTable flags of a field, "" when the table does not name it.</summary>
    Private Function FieldFlags(ByVal DeviceId As Integer, ByVal FieldNum As Integer) As String
        Dim Row As Integer = FieldRow(DeviceId, FieldNum)
        If Row < 0 Then Return ""
        Return FieldTable(Row, 5)
    End Function

    ''' <summary>The BlockTypes row of a device id, -1 for a block type the program does not know.</summary>
    Private Function BlockTypeRow(ByVal DeviceId As Integer) As Integer
        For Row As Integer = 0 To BlockTypes.GetUpperBound(0)
            If BlockTypes(Row, 0) = DeviceId Then Return Row
        Next
        Return -1
    End Function

    ''' <summary>The layout code of an inverter block's device id, 0 for any other block.</summary>
    Friend Function LayoutCode(ByVal DeviceId As Integer) As Integer
        Dim Row As Integer = BlockTypeRow(DeviceId)
        If Row < 0 Then Return 0
        Return BlockTypes(Row, 2)
    End Function

    ''' <summary>True for the device id of the control block.</summary>
    Friend Function IsControlBlock(ByVal DeviceId As Integer) As Boolean
        Return DeviceId = ControlBlockId
    End Function

    ''' <summary>
    ''' One field from its register: the raw value (signed where the table says so), its name,
    ''' and its value as raw / divisor with the unit.
    ''' </summary>
    Friend Function MakeField(ByVal DeviceId As Integer, ByVal FieldNum As Integer, ByVal Register As UShort) As AxsField
        Dim Field As AxsField
        Dim Row As Integer = FieldRow(DeviceId, FieldNum)
        Field.AXSFieldNum = FieldNum
        Field.RawData = Register
        Field.FieldName = "Field " & FieldNum
        Field.Value = CStr(Register)
        If Row >= 0 Then
            If FieldTable(Row, 5).Contains("S") Then Field.RawData = ToShort(Register)
            Field.FieldName = FieldTable(Row, 2)
            Field.Value = (CDec(Field.RawData) / FieldTable(Row, 3) & " " & FieldTable(Row, 4)).Trim()
        End If
        Return Field
    End Function

    ''' <summary>"Write Value" for a writable field of a block type (the grids' button text), else "".</summary>
    Friend Function WriteText(ByVal DeviceId As Integer, ByVal FieldNum As Integer) As String
        If FieldFlags(DeviceId, FieldNum).Contains("W") Then Return "Write Value"
        Return ""
    End Function

    ''' <summary>
    ''' Walks the block list from PDU address 40002 (after the "SunS" marker): each block starts
    ''' with its device id and its length (the registers after these two), and device id 65535
    ''' ends the list. Fills aryBlockDatafields (at most 10 blocks) and returns the number found.
    ''' </summary>
    Friend Function ReadBlockList() As Integer
        Dim Address As Integer = 40002
        Dim Found As Integer = 0
        Array.Clear(aryBlockDatafields, 0, aryBlockDatafields.Length)
        While Found < aryBlockDatafields.Length
            Dim Head As UShort() = AxsMaster.ReadHoldingRegisters(CUShort(Address), 2)
            If Head(0) = 65535 Then Exit While
            aryBlockDatafields(Found).DeviceId = Head(0)
            Dim TypeRow As Integer = BlockTypeRow(Head(0))
            aryBlockDatafields(Found).DeviceName = "Unknown Block"
            If TypeRow >= 0 Then aryBlockDatafields(Found).DeviceName = BlockTypes(TypeRow, 1)
            aryBlockDatafields(Found).StartAddress = Address
            aryBlockDatafields(Found).fieldsInBlock = Head(1) + 2
            aryBlockDatafields(Found).EndAddress = Address + Head(1) + 1
            Address = Address + Head(1) + 2
            Found += 1
        End While
        Return Found
    End Function

    ''' <summary>
    ''' Block BlockNumber's field array (1-based: 1 gives B1aryfieldsDataFields), Nothing for a
    ''' number outside 1 to 10.
    ''' </summary>
    Public Function AsxGetBlockArrayName(ByVal BlockNumber As Integer) As Array
        Select Case BlockNumber
            Case 1 : Return B1aryfieldsDataFields
            Case 2 : Return B2aryfieldsDataFields
            Case 3 : Return B3aryfieldsDataFields
            Case 4 : Return B4aryfieldsDataFields
            Case 5 : Return B5aryfieldsDataFields
            Case 6 : Return B6aryfieldsDataFields
            Case 7 : Return B7aryfieldsDataFields
            Case 8 : Return B8aryfieldsDataFields
            Case 9 : Return B9aryfieldsDataFields
            Case 10 : Return B10aryfieldsDataFields
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Reads the block list into aryBlockDatafields and BlocksFound, and shows it in the Device
    ''' Block List grid of TabedDatamain. Unless the open connection is its own, it first connects
    ''' to axsipAddress:axstcpPort (the data tables window's hub) and sets IsAsxConnected; when
    ''' that fails it throws.
    ''' </summary>
    Public Sub GetAxsBlocks()
        If AxsMaster Is Nothing Or Not IsAsxConnected Then
            IsAsxConnected = ConnectOutbackAXS(axsipAddress, axstcpPort) >= 1
            If Not IsAsxConnected Then Throw New System.IO.IOException("Outback AXS Not Found At " & axsipAddress & ":" & axstcpPort)
        End If
        BlocksFound = ReadBlockList()
        Dim Grid As DataGridView = My.Forms.TabedDatamain.DevBlockTableDataGridView
        Grid.Rows.Clear()
        For Index As Integer = 0 To BlocksFound - 1
            With aryBlockDatafields(Index)
                Grid.Rows.Add(Index + 1, .DeviceId, .DeviceName, .StartAddress, .EndAddress, .fieldsInBlock)
            End With
        Next
    End Sub

    ''' <summary>
    ''' 1 when the field can be written, else 0. Only the control block has writable fields, so
    ''' the field number alone decides.
    ''' </summary>
    Public Function GetIsFieldWrite(ByVal AxsFieldNum As Integer) As Integer
        If FieldFlags(ControlBlockId, AxsFieldNum).Contains("W") Then Return 1
        Return 0
    End Function

    ''' <summary>
    ''' Writes Text as the raw value of field Field of block Block (1-based, as OB_Control_Block).
    ''' Returns 1 when written, -3 when the write fails (the reason goes to ExceptionMessageAXS).
    ''' </summary>
    Public Function WriteFieldWithString(ByVal Block As Integer, ByVal Field As Integer, ByVal Text As String) As Integer
        Try
            AxsMaster.WriteSingleRegister(CUShort(aryBlockDatafields(Block - 1).StartAddress + Field - 1), CUShort(Text))
            Return 1
        Catch ex As Exception
            ExceptionMessageAXS = ex.Message
            Return -3
        End Try
    End Function

End Module

Public Class GetFieldDataClass
    ''' <summary>
    ''' Reads block BlockIndex + 1 (zero-based index, as aryBlockDatafields) from StartAddress:
    ''' FieldCount fields, at most 120, one register each. Each goes into the block's array at
    ''' its field number and into a row of the block's grid on TabedDatamain. Returns the number
    ''' of fields read, -1 when the read fails (the reason goes to ExceptionMessageAXS).
    ''' </summary>
    Public Shared Function GetfieldData(ByVal BlockIndex As Integer, ByVal StartAddress As Integer, ByVal FieldCount As Integer) As Integer
        Try
            Dim Count As Integer = Math.Min(FieldCount, 120)
            Dim Registers As UShort() = AxsMaster.ReadHoldingRegisters(CUShort(StartAddress), CUShort(Count))
            Dim Fields As Array = AsxGetBlockArrayName(BlockIndex + 1)
            Dim Grid As DataGridView = My.Forms.TabedDatamain.Controls.Find("Block" & (BlockIndex + 1) & "DataGridView", True)(0)
            Array.Clear(Fields, 0, Fields.Length)
            Grid.Rows.Clear()
            For FieldNum As Integer = 1 To Count
                Dim Field As AxsField = MakeField(Registers(0), FieldNum, Registers(FieldNum - 1))
                Field.MbusFAdd = StartAddress + FieldNum - 1
                Field.BlockNum = BlockIndex + 1
                Fields.SetValue(Field, FieldNum)
                Grid.Rows.Add(FieldNum, Field.FieldName, Field.Value, WriteText(Registers(0), FieldNum), Field.AXSFieldNum, Field.MbusFAdd, Field.RawData, Field.BlockNum)
            Next
            Return Count
        Catch ex As Exception
            ExceptionMessageAXS = ex.Message
            Return -1
        End Try
    End Function
End Class

Public Class UpdateAxsDataClass
    ''' <summary>
    ''' Connects to AXS_Ip:AXS_Port when not connected, reads the block list and every listed
    ''' block, and sets FirstInverter_Data_BlockNum and OB_Control_Block (0 when not listed).
    ''' Returns the first inverter block's layout code (410 FX, 312 split phase, 277 single
    ''' phase), 0 when the hub lists no inverter, the connect result (-1, -2) when connecting
    ''' fails, and -3 when a read fails; the connection is then closed, so the next call
    ''' connects again.
    ''' </summary>
    Public Shared Function UpdateAllAxsData() As Integer
        If mainAXSconnected = False Or AxsMaster Is Nothing Then
            Dim Found As Integer = ConnectOutbackAXS(AXS_Ip, AXS_Port)
            If Found < 1 Then Return Found
            mainAXSconnected = True
        End If
        Try
            Dim Code As Integer = 0
            BlocksFound = ReadBlockList()
            FirstInverter_Data_BlockNum = 0
            OB_Control_Block = 0
            For Index As Integer = 0 To BlocksFound - 1
                If GetFieldDataClass.GetfieldData(Index, aryBlockDatafields(Index).StartAddress, aryBlockDatafields(Index).fieldsInBlock) = -1 Then
                    Throw New System.IO.IOException(ExceptionMessageAXS)
                End If
                If IsControlBlock(aryBlockDatafields(Index).DeviceId) Then OB_Control_Block = Index + 1
                Dim Layout As Integer = LayoutCode(aryBlockDatafields(Index).DeviceId)
                If Code = 0 And Layout <> 0 Then
                    Code = Layout
                    FirstInverter_Data_BlockNum = Index + 1
                End If
            Next
            Return Code
        Catch ex As Exception
            ExceptionMessageAXS = ex.Message
            AXS_Disconnect()
            Return -3
        End Try
    End Function
End Class
