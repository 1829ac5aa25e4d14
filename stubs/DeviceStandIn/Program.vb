' The device stand-ins' command line (stubs/): runs one stand-in until it is killed.
'   DeviceStandIn classic PORT
'   DeviceStandIn axs PORT [fx|split|single|none]
Module Program

    Sub Main(ByVal Args As String())
        If Args.Length < 2 Then
            Console.WriteLine("usage: DeviceStandIn classic PORT | axs PORT [fx|split|single|none]")
            Environment.Exit(2)
        End If
        Dim Server As ModbusServer
        If Args(0) = "axs" Then
            Server = New AxsStandIn(CInt(Args(1)), If(Args.Length > 2, Args(2), "fx"))
        Else
            Server = New ClassicStandIn(CInt(Args(1)))
        End If
        Server.Start()
        Console.WriteLine(Args(0) & " stand-in listening on 127.0.0.1:" & Server.Port)
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub

End Module
