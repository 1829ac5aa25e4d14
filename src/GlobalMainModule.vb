
''' <summary>
''' Values shared by the main window, the dialogs and the device access code: the Classic
''' connection values, the last registers read from each device and the error texts of a poll.
''' </summary>
Module GlobalMainModule

    Public Classic1_Ip As String = ""
    Public Classic1_Port As Integer
    Public Classic1_Name As String = ""
    Public Classic1_Serial As Integer
    Public Classic2_Ip As String = ""
    Public Classic2_Port As Integer
    Public Classic2_Name As String = ""
    Public Classic2_Serial As Integer
    Public Classic3_Ip As String = ""
    Public Classic3_Port As Integer
    Public Classic3_Name As String = ""
    Public Classic3_Serial As Integer
    ''' <summary>Connection time-outs in milliseconds.</summary>
    Public C1Con_TimeOut As Integer
    Public C2Con_TimeOut As Integer
    Public C3Con_TimeOut As Integer
    ''' <summary>Poll period in minutes, and the same in milliseconds.</summary>
    Public C1UpDate_Time As Decimal
    Public UpdateTime As Integer = 60000

    Public ExceptionMessage1 As String = ""
    Public ExceptionMessage2 As String = ""
    Public ExceptionMessage3 As String = ""
    Public ExceptionMessageOb As String = ""

    ''' <summary>
    ''' Registers read from each Classic from PDU address 4101 on (index 13 = register 4115). A
    ''' failed read leaves 151 entries, and so does the start, before the first poll.
    ''' </summary>
    Public ReturnedRegisters1 As UShort() = New UShort(150) {}
    Public ReturnedRegisters2 As UShort() = New UShort(150) {}
    Public ReturnedRegisters3 As UShort() = New UShort(150) {}
    ''' <summary>WhizBang Jr registers read through each Classic (index 9 = shunt amps x10).</summary>
    Public ReturnedRegistersWBJR1 As UShort() = New UShort(150) {}
    Public ReturnedRegistersWBJR2 As UShort() = New UShort(150) {}
    Public ReturnedRegistersWBJR3 As UShort() = New UShort(150) {}

    ''' <summary>Address and port the data tables window reads the Classic fields from.</summary>
    Public ClassicTabipAddress As String = ""
    Public ClassicTabtcpPort As Integer

    Public DnsErrorText As String = ""

    ''' <summary>A register's 16 bits read as a signed value: 65535 gives -1.</summary>
    Public Function ToShort(ByVal Value As UInt16) As Short
        Return BitConverter.ToInt16(BitConverter.GetBytes(Value), 0)
    End Function

    ''' <summary>Two registers' 32 bits read as a signed value: 4294967295 gives -1.</summary>
    Public Function ToInteger(ByVal Value As UInt32) As Integer
        Return BitConverter.ToInt32(BitConverter.GetBytes(Value), 0)
    End Function

    ''' <summary>The Classic's charge state code (high byte of register 4120) as text.</summary>
    Public Function ChargeState(ByVal StateCode As Integer) As String
        Select Case StateCode
            Case 0 : Return "Resting"
            Case 3 : Return "Absorb"
            Case 4 : Return "BulkMPPT"
            Case 5 : Return "Float"
            Case 6 : Return "FloatMPPT"
            Case 7 : Return "Equalize"
            Case 10 : Return "HyperVoc"
            Case 18 : Return "EqMppt"
            Case Else : Return CStr(StateCode)
        End Select
    End Function

    ''' <summary>True when the text is a literal IPv4 address such as 192.168.1.20.</summary>
    Public Function IsValidIPAddress(ByVal Address As String) As Boolean
        Dim Parsed As IPAddress = Nothing
        If Address Is Nothing OrElse Address.Split("."c).Length <> 4 Then Return False
        Return IPAddress.TryParse(Address, Parsed)
    End Function

    ''' <summary>
    ''' The first IPv4 address of a host name, or "" with DnsErrorText set when the lookup fails.
    ''' </summary>
    Public Function DnsLookup(ByVal HostName As String) As String
        DnsErrorText = ""
        Try
            For Each Address As IPAddress In Dns.GetHostAddresses(HostName)
                If Address.AddressFamily = Sockets.AddressFamily.InterNetwork Then Return Address.ToString()
            Next
            DnsErrorText = "No IPv4 address found for " & HostName
        Catch ex As Exception
            DnsErrorText = ex.Message
        End Try
        Return ""
    End Function

    ''' <summary>The folder the program runs from.</summary>
    Public Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

End Module
