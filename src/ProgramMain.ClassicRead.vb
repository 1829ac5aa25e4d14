Partial Public Class ProgramMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Classic 1 into ReturnedRegisters1 (and ReturnedRegistersWBJR1 when CL1WbJrInst is
    ''' set). A failure leaves 151 entries and the reason in ExceptionMessage1.
    ''' </summary>
    Private Sub GetClassic1Data()
        ExceptionMessage1 = ReadClassic(tcpClient1, "Classic 1", Classic1_Ip, Classic1_Port, C1Con_TimeOut, My.Settings.CL1WbJrInst, ReturnedRegisters1, ReturnedRegistersWBJR1)
    End Sub

    ''' <summary>Same as GetClassic1Data, for Classic 2.</summary>
    Private Sub GetClassic2Data()
        ExceptionMessage2 = ReadClassic(tcpClient2, "Classic 2", Classic2_Ip, Classic2_Port, C2Con_TimeOut, My.Settings.CL2WbJrInst, ReturnedRegisters2, ReturnedRegistersWBJR2)
    End Sub

    ''' <summary>Same as GetClassic1Data, for Classic 3.</summary>
    Private Sub GetClassic3Data()
        ExceptionMessage3 = ReadClassic(tcpClient3, "Classic 3", Classic3_Ip, Classic3_Port, C3Con_TimeOut, My.Settings.CL3WbJrInst, ReturnedRegisters3, ReturnedRegistersWBJR3)
    End Sub

    ''' <summary>
    ''' Connects to one Classic within TimeOut ms and reads 64 registers from PDU address 4101
    ''' (index 13 = register 4115, index 63 = register 4165) into Registers, then, when WbJr is
    ''' set, 10 WbJr registers from PDU address 4360 (index 9 = register 4370) into WbJrRegisters.
    ''' Each poll opens its own connection and closes it again. Returns "" when the reads answer;
    ''' otherwise Registers becomes 151 entries and the text names the device and its address.
    ''' </summary>
    Private Function ReadClassic(ByRef Client As TcpClient, ByVal DeviceName As String, ByVal Ip As String, ByVal Port As Integer, ByVal TimeOut As Integer, ByVal WbJr As Boolean, ByRef Registers As UShort(), ByRef WbJrRegisters As UShort()) As String
        Client = New TcpClient()
        Try
            Dim Connecting As IAsyncResult = Client.BeginConnect(Ip, Port, Nothing, Nothing)
            If Not Connecting.AsyncWaitHandle.WaitOne(TimeOut) Then Throw New TimeoutException("No connection within " & TimeOut & " ms")
            Client.EndConnect(Connecting)
            ' A device that takes the connection but never answers fails after the same time.
            Client.ReceiveTimeout = TimeOut
            Using Master As ModbusIpMaster = ModbusIpMaster.CreateIp(Client)
                Registers = Master.ReadHoldingRegisters(4101, 64)
                If WbJr Then WbJrRegisters = Master.ReadHoldingRegisters(4360, 10)
            End Using
            Return ""
        Catch ex As Exception
            Registers = New UShort(150) {}
            Return DeviceName & " Not Available No Device Found At  Ip/Port  " & Ip & ":" & Port & "  " & ex.Message
        Finally
            Client.Close()
        End Try
    End Function

End Class
