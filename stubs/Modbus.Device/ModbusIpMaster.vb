' Stand-in for the Modbus.Device library (ModbusIpMaster), which no package registry here
' serves: a small Modbus TCP client with only the members the program calls.

Namespace Modbus.Device

    ''' <summary>
    ''' Modbus TCP master over a connected TcpClient: reads and writes holding registers of
    ''' unit 1, and throws when the device answers with a Modbus exception or not at all.
    ''' </summary>
    Public Class ModbusIpMaster
        Implements IDisposable

        Private ReadOnly Client As TcpClient
        Private TransactionId As UShort

        Private Sub New(ByVal TcpClient As TcpClient)
            Client = TcpClient
        End Sub

        Public Shared Function CreateIp(ByVal TcpClient As TcpClient) As ModbusIpMaster
            Return New ModbusIpMaster(TcpClient)
        End Function

        Public Function ReadHoldingRegisters(ByVal StartAddress As UShort, ByVal NumberOfPoints As UShort) As UShort()
            Dim Answer As Byte() = Send(3, Words(StartAddress, NumberOfPoints))
            Dim Registers(NumberOfPoints - 1) As UShort
            For i As Integer = 0 To NumberOfPoints - 1
                Registers(i) = CUShort(Answer(2 + 2 * i) * 256 + Answer(3 + 2 * i))
            Next
            Return Registers
        End Function

        Public Sub WriteSingleRegister(ByVal RegisterAddress As UShort, ByVal Value As UShort)
            Send(6, Words(RegisterAddress, Value))
        End Sub

        Public Sub WriteMultipleRegisters(ByVal StartAddress As UShort, ByVal Data As UShort())
            Dim Request As New List(Of Byte)(Words(StartAddress, CUShort(Data.Length)))
            Request.Add(CByte(Data.Length * 2))
            Request.AddRange(Words(Data))
            Send(16, Request.ToArray())
        End Sub

        Private Shared Function Words(ByVal ParamArray Values As UShort()) As Byte()
            Dim Bytes As New List(Of Byte)
            For Each Value As UShort In Values
                Bytes.Add(CByte(Value >> 8))
                Bytes.Add(CByte(Value And &HFF))
            Next
            Return Bytes.ToArray()
        End Function

        ''' <summary>Sends one request PDU and returns the answer PDU (function code first).</summary>
        Private Function Send(ByVal FunctionCode As Byte, ByVal Data As Byte()) As Byte()
            Dim Stream As NetworkStream = Client.GetStream()
            TransactionId = CUShort((TransactionId + 1) And &HFFFF)
            Dim Frame As New List(Of Byte)(Words(TransactionId, 0, CUShort(Data.Length + 2)))
            Frame.Add(1)
            Frame.Add(FunctionCode)
            Frame.AddRange(Data)
            Stream.Write(Frame.ToArray(), 0, Frame.Count)
            Dim Header As Byte() = ReadExactly(Stream, 7)
            Dim Answer As Byte() = ReadExactly(Stream, Header(4) * 256 + Header(5) - 1)
            If (Answer(0) And &H80) <> 0 Then
                Throw New IOException("Modbus exception " & Answer(1) & " for function " & FunctionCode)
            End If
            Return Answer
        End Function

        Private Shared Function ReadExactly(ByVal Stream As NetworkStream, ByVal Count As Integer) As Byte()
            Dim Buffer(Count - 1) As Byte
            Dim Done As Integer = 0
            While Done < Count
                Dim Got As Integer = Stream.Read(Buffer, Done, Count - Done)
                If Got = 0 Then Throw New IOException("Connection closed by the device")
                Done += Got
            End While
            Return Buffer
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
