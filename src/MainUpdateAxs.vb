''' <summary>
''' The connection to the Outback AXS hub and the values the main window and the dialogs share
''' about it.
''' </summary>
Module MainUpdateAxs

    Public mainAXSconnected As Boolean = False
    Public ExceptionMessageAXS As String = ""
    Public AXS_Ip As String = ""
    Public AXS_Port As Integer
    Public axsipAddress As String = ""
    Public axstcpPort As Integer
    Public IsAsxConnected As Boolean = False
    Public BlocksFound As Integer
    Public FirstInverter_Data_BlockNum As Integer
    Public OB_Control_Block As Integer
    Public ExceptionMessage As String = ""

    ''' <summary>The one Modbus TCP connection to the hub, Nothing while closed.</summary>
    Private AxsClient As TcpClient
    Friend AxsMaster As ModbusIpMaster

    ''' <summary>
    ''' Opens the connection and checks for the "SunS" marker at PDU address 40000. Returns the
    ''' number of blocks in the hub's block list, -1 when the connection fails and -2 when no
    ''' marker answers there. An earlier connection is closed first, with both its flags (the main
    ''' window's mainAXSconnected, the data tables' IsAsxConnected), and a failed attempt leaves
    ''' none open.
    ''' </summary>
    Public Function ConnectOutbackAXS(ByVal Ip As String, ByVal Port As Integer) As Integer
        DisconnectAXS()
        mainAXSconnected = False : IsAsxConnected = False
        Try
            AxsClient = New TcpClient()
            AxsClient.ReceiveTimeout = 5000
            AxsClient.Connect(Ip, Port)
            AxsMaster = ModbusIpMaster.CreateIp(AxsClient)
        Catch ex As Exception
            ExceptionMessageAXS = ex.Message
            DisconnectAXS()
            Return -1
        End Try
        Try
            Dim Marker As UShort() = AxsMaster.ReadHoldingRegisters(40000, 2)
            If Marker(0) = &H5375 And Marker(1) = &H6E53 Then
                Return ReadBlockList()
            End If
        Catch ex As Exception
            ExceptionMessageAXS = ex.Message
        End Try
        DisconnectAXS()
        Return -2
    End Function

    ''' <summary>
    ''' Closes the connection if one is open. The connected flags are left to the callers.
    ''' </summary>
    Public Sub DisconnectAXS()
        If AxsMaster IsNot Nothing Then AxsMaster.Dispose()
        If AxsClient IsNot Nothing Then AxsClient.Close()
        AxsMaster = Nothing
        AxsClient = Nothing
    End Sub

    ''' <summary>
    ''' Closes the connection and clears mainAXSconnected, so the next update connects again. A
    ''' failure while closing only goes to ExceptionMessageAXS.
    ''' </summary>
    Public Sub AXS_Disconnect()
        Try
            DisconnectAXS()
        Catch ex As Exception
            ExceptionMessageAXS = "Error Disconnect AXS " & ex.Message
        End Try
        mainAXSconnected = False
    End Sub

End Module
