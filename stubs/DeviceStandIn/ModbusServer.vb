' Part of the device stand-ins (stubs/): a Modbus TCP server on 127.0.0.1 holding registers
' by PDU address. The Classic and AXS stand-ins fill it and react to writes.

''' <summary>
''' Answers read holding registers (3), write single register (6) and write multiple registers
''' (16). A register never set reads as 0 when a neighbour exists, or as exception 2 when the
''' whole range is empty.
''' </summary>
Public Class ModbusServer

    Public ReadOnly Registers As New Dictionary(Of Integer, UShort)
    Private ReadOnly Listener As TcpListener
    Private Running As Boolean

    Public Sub New(ByVal Port As Integer)
        Listener = New TcpListener(IPAddress.Loopback, Port)
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        Listener.Start()
        Running = True
        Dim AcceptThread As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
        AcceptThread.Start()
    End Sub

    Public Sub [Stop]()
        Running = False
        Listener.Stop()
    End Sub

    ''' <summary>Register value, 0 when never set.</summary>
    Public Function Reg(ByVal Address As Integer) As UShort
        SyncLock Registers
            Dim Value As UShort
            Registers.TryGetValue(Address, Value)
            Return Value
        End SyncLock
    End Function

    Public Sub SetReg(ByVal Address As Integer, ByVal Value As Integer)
        SyncLock Registers
            Registers(Address) = CUShort(Value And &HFFFF)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Called for each register written; returns False to refuse the write (exception 4).
    ''' </summary>
    Protected Overridable Function OnWrite(ByVal Address As Integer, ByVal Value As UShort) As Boolean
        SetReg(Address, Value)
        Return True
    End Function

    ''' <summary>Called when a client connects.</summary>
    Protected Overridable Sub OnConnect()
    End Sub

    Private Sub AcceptLoop()
        While Running
            Try
                Dim Client As TcpClient = Listener.AcceptTcpClient()
                Dim Worker As New Thread(Sub() Serve(Client)) With {.IsBackground = True}
                Worker.Start()
            Catch ex As Exception
                Exit While
            End Try
        End While
    End Sub

    Private Sub Serve(ByVal Client As TcpClient)
        OnConnect()
        Using Client
            Dim Stream As NetworkStream = Client.GetStream()
            Try
                While Running
                    Dim Header As Byte() = ReadExactly(Stream, 7)
                    Dim Pdu As Byte() = ReadExactly(Stream, Header(4) * 256 + Header(5) - 1)
                    Dim Answer As Byte() = Handle(Pdu)
                    Dim Frame As New List(Of Byte)
                    Frame.AddRange({Header(0), Header(1), 0, 0, CByte((Answer.Length + 1) >> 8), CByte((Answer.Length + 1) And &HFF), Header(6)})
                    Frame.AddRange(Answer)
                    Stream.Write(Frame.ToArray(), 0, Frame.Count)
                End While
            Catch ex As IOException
            Catch ex As ObjectDisposedException
            End Try
        End Using
    End Sub

    Private Function Handle(ByVal Pdu As Byte()) As Byte()
        Dim Code As Byte = Pdu(0)
        Dim Address As Integer = Pdu(1) * 256 + Pdu(2)
        Dim Count As Integer = Pdu(3) * 256 + Pdu(4)
        Select Case Code
            Case 3
                If Count < 1 Or Count > 125 Then Return {CByte(Code Or &H80), 3}
                Dim Known As Boolean = False
                Dim Answer As New List(Of Byte) From {Code, CByte(Count * 2)}
                SyncLock Registers
                    For i As Integer = Address To Address + Count - 1
                        If Registers.ContainsKey(i) Then Known = True
                        Answer.Add(CByte(Reg(i) >> 8))
                        Answer.Add(CByte(Reg(i) And &HFF))
                    Next
                End SyncLock
                If Not Known Then Return {CByte(Code Or &H80), 2}
                Return Answer.ToArray()
            Case 6
                If Not OnWrite(Address, CUShort(Count)) Then Return {CByte(Code Or &H80), 4}
                Return Pdu.Take(5).ToArray()
            Case 16
                ' Unlike the Modbus standard, which answers exception 3 for a quantity outside 1
                ' to 123 or a byte count that does not match, this stub checks neither, so a count
                ' of 0 is answered as a success. Registers are written one at a time, so those
                ' before a refused register stay written.
                For i As Integer = 0 To Count - 1
                    If Not OnWrite(Address + i, CUShort(Pdu(6 + 2 * i) * 256 + Pdu(7 + 2 * i))) Then Return {CByte(Code Or &H80), 4}
                Next
                Return Pdu.Take(5).ToArray()
            Case Else
                Return {CByte(Code Or &H80), 1}
        End Select
    End Function

    Private Shared Function ReadExactly(ByVal Stream As NetworkStream, ByVal Count As Integer) As Byte()
        Dim Buffer(Count - 1) As Byte
        Dim Done As Integer = 0
        While Done < Count
            Dim Got As Integer = Stream.Read(Buffer, Done, Count - Done)
            If Got = 0 Then Throw New IOException("closed")
            Done += Got
        End While
        Return Buffer
    End Function

End Class
