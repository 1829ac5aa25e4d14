' Part of the device stand-ins (stubs/): a Classic charge controller with a WhizBang Jr.
Public Class ClassicStandIn
    Inherits ModbusServer

    Public Sub New(ByVal Port As Integer)
        MyBase.New(Port)
    End Sub

End Class
