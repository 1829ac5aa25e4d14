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

    Public Function ConnectOutbackAXS(ByVal Ip As String, ByVal Port As Integer) As Integer
        Throw New NotImplementedException("issue 4")
    End Function

    Public Sub DisconnectAXS()
        Throw New NotImplementedException("issue 4")
    End Sub

    Public Sub AXS_Disconnect()
        Throw New NotImplementedException("issue 4")
    End Sub

End Module
