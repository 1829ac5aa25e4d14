' Part of the device stand-ins (stubs/): an Outback AXS hub with an inverter behind it.
Public Class AxsStandIn
    Inherits ModbusServer

    Public Sub New(ByVal Port As Integer, ByVal Layout As String)
        MyBase.New(Port)
    End Sub

End Class
